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

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Link = New System.Windows.Forms.LinkLabel()
        Me.controlTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Url = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Link
        '
        Me.Link.AutoSize = True
        Me.Link.Location = New System.Drawing.Point(3, 3)
        Me.Link.Name = "Link"
        '
        'Url
        '
        Me.Url.AutoSize = True
        Me.Url.Location = New System.Drawing.Point(3, 23)
        Me.Url.Name = "Url"
        '
        'Galnezo
        '
        Me.Controls.Add(Me.Link)
        Me.Controls.Add(Me.Url)
        Me.Name = "Galnezo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Link As System.Windows.Forms.LinkLabel
    Friend WithEvents controlTimer As System.Windows.Forms.Timer
    Friend WithEvents Url As System.Windows.Forms.Label

End Class
