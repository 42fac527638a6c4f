' A host form: one Galnezo with the link's name, address and colour from the command line.
Module Program
    Sub Main(ByVal args As String())
        Dim control As New GalneZo.Galnezo With {.Link_Adi = args(0), .Link_Url = args(1),
            .Link_YaziRengi = Color.FromName(args(2))}
        control.StartTimer(DateTime.Now)
        Dim form As New Form With {.Text = control.Time}
        form.Controls.Add(control)
        AddHandler form.FormClosed, Sub() control.StopTimer()
        Application.Run(form)
    End Sub
End Module
