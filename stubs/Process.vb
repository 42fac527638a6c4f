' Stand-in, off Windows only, for the Windows shell's opening of an address, which Mono lacks here:
' hands the text unchanged, quoted, to xdg-open.
Friend Class Process

    Public Shared Sub Start(ByVal fileName As String)
        System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Sub

End Class
