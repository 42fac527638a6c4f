''' <summary>
''' Hosts a clickable link that opens the address held in the Url control, with its text and colour
''' exposed as properties. It also keeps its own clock: StartTimer seeds it, and each timer tick
''' moves it forward.
''' </summary>
Public Class Galnezo

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Verinin URL'si.
    ''' </summary>
    Public Property Link_Url() As String
        Get
            ' The URL is stored only in the Url control's text, which the click handler also
            ' reads.
            Return Url.Text
        End Get
        Set(ByVal value As String)
            Url.Text = value
        End Set
    End Property

    Public Property Link_Adi() As String
        Get
            Return Link.Text
        End Get
        Set(ByVal value As String)
            Link.Text = value
        End Set
    End Property


    Public Property Link_YaziRengi() As System.Drawing.Color
        Get
            Return Link.LinkColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            Link.LinkColor = value
            ' Repaints the link at once so the new colour shows.
            Link.Refresh()
        End Set
    End Property

    Public ReadOnly Property Time() As String
        Get
            ' Reads the control's own clock, not the system time.
            Return controlTime.ToLongTimeString
        End Get
    End Property

    ''' <summary>
    ''' Timeri başlatır.
    ''' </summary>
    ''' <param name="newTime">Saat değeri</param>
    Public Sub StartTimer(ByVal newTime As System.DateTime)
        ' Seeded before starting, so the first tick counts from newTime.
        Me.controlTime = newTime
        Me.controlTimer.Start()
    End Sub

    ''' <summary>
    ''' Timeri durdurur.
    ''' </summary>
    Public Sub StopTimer()
        Me.controlTimer.Stop()
    End Sub

    Private controlTime As DateTime

    Private Sub Link_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link.LinkClicked
        ' Hands the URL text to the shell, which opens it with its associated program.
        Process.Start(Url.Text)
    End Sub

    Private Sub controlTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles controlTimer.Tick
        ' Adds the configured interval rather than reading the clock. For example, 10:00:00 after
        ' four 250 ms ticks becomes 10:00:01.
        Me.controlTime = Me.controlTime.AddMilliseconds(Me.controlTimer.Interval)
        Me.controlTimer.Enabled = True
        ' Repaints the control so the advanced time can be shown.
        Me.Refresh()
    End Sub

End Class
