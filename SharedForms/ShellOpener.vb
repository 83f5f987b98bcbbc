''' <summary>
''' Hands a file or web address to the desktop's opener, as Process.Start does with
''' UseShellExecute on Windows. Mono's shell execute finds xdg-open but never runs it, so the
''' opener is started here directly.
''' </summary>
Friend Module ShellOpener
    Sub OpenWithShell(ByVal target As String)
        Process.Start("xdg-open", """" & target & """")
    End Sub
End Module
