Namespace My.Resources

    ''' <summary>
    ''' The images of My Project/Resources.resx, each loaded once.
    ''' </summary>
    Friend Module Resources

        Private ReadOnly manager As New Global.System.Resources.ResourceManager("LannoRex.Resources", GetType(Resources).Assembly)

        Friend ReadOnly lannorex As Bitmap = manager.GetObject("lannorex")
        Friend ReadOnly worddoc As Bitmap = manager.GetObject("worddoc")
        Friend ReadOnly excelopen As Bitmap = manager.GetObject("excelopen")
        Friend ReadOnly pdfdoc As Bitmap = manager.GetObject("pdfdoc")
        Friend ReadOnly pandapro As Bitmap = manager.GetObject("pandapro")

    End Module

End Namespace
