' Stand-in for System.Diagnostics.Process.Start of a URL or document: Mono's shell execute gives
' up before it reaches the desktop's handler. Compiled into the program ahead of System's, it
' hands the name to xdg-open, which opens it as the Windows shell would (a URL in the browser
' that BROWSER names when the desktop names none).
Namespace Global.System.Diagnostics

    Public Class Process
        Public Shared Sub Start(ByVal fileName As String)
            Dim name As String = fileName.Replace("\", "/")
            If Not name.Contains(":") AndAlso Not IO.File.Exists(name) Then
                Throw New ComponentModel.Win32Exception(2)
            End If
            Shell("xdg-open """ & name & """", AppWinStyle.NormalFocus, False)
        End Sub
    End Class

End Namespace
