' Stand-in, off Windows, for the Windows shell's opening of an address: hands it to xdg-open.
Friend Class Process

    Public Shared Sub Start(ByVal fileName As String)
        System.Diagnostics.Process.Start("xdg-open", """" & fileName & """")
    End Sub

End Class
