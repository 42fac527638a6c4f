<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Galnezo
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Link As System.Windows.Forms.LinkLabel
    Friend WithEvents controlTimer As System.Windows.Forms.Timer
    Friend WithEvents Url As System.Windows.Forms.Label

End Class
