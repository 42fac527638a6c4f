''' <summary>
''' Tests the Galnezo control, reaching its inner LinkLabel by the name "Link" and its timer through
''' a non-public instance property, and raising a click and a tick by invoking the protected
''' OnLinkClicked and OnTick methods. The timer test expects Time to start at the given moment,
''' advance one Interval per tick, and the timer to stop on StopTimer or Dispose.
''' </summary>
Public Class GalnezoTests

    Private Shared ReadOnly Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    <Fact>
    Public Sub LinkShowsNameInColourSet()
        Dim control As New GalneZo.Galnezo With {.Link_Adi = "Veri sayfası", .Link_YaziRengi = Color.Red}
        Dim link = CType(control.Controls("Link"), LinkLabel)
        Assert.Equal("Veri sayfası", link.Text)
        Assert.Equal(Color.Red, link.LinkColor)
    End Sub

    <Fact>
    Public Sub ClickOpensTheAddressUnchanged()
        Dim address = "https://example.org/veri?id=7&a=1#x", got = Path.GetTempFileName() & ".url"
        ' The script writes to a .part file and then renames it, so the polled file appears only
        ' once its whole text is written.
        File.WriteAllText(got & ".sh", "printf %s ""$1"" >" & got & ".part; mv " & got & ".part " & got)
        Environment.SetEnvironmentVariable("BROWSER", "sh " & got & ".sh %s")
        Dim control As New GalneZo.Galnezo With {.Link_Url = address}
        GetType(LinkLabel).GetMethod("OnLinkClicked", Hidden).Invoke(control.Controls("Link"), {New LinkLabelLinkClickedEventArgs(Nothing)})
        Dim waited = Stopwatch.StartNew()
        ' Opening the address runs in another process, so the test polls for up to ten seconds
        ' instead of reading at once.
        While Not File.Exists(got) AndAlso waited.Elapsed.TotalSeconds < 10
            Threading.Thread.Sleep(50)
        End While
        Assert.Equal(address, File.ReadAllText(got))
    End Sub

    <Fact>
    Public Sub TimerKeepsTheTimeGivenUntilStopped()
        Dim control As New GalneZo.Galnezo()
        Dim timer = CType(GetType(GalneZo.Galnezo).GetProperty("controlTimer", Hidden).GetValue(control), Timer)
        Dim given As New DateTime(2026, 12, 15, 14, 5, 9, 950)
        control.StartTimer(given)
        Assert.True(timer.Enabled)
        Assert.Equal(given.ToLongTimeString(), control.Time)
        GetType(Timer).GetMethod("OnTick", Hidden).Invoke(timer, {EventArgs.Empty})
        Assert.Equal(given.AddMilliseconds(timer.Interval).ToLongTimeString(), control.Time)
        control.StopTimer()
        Assert.False(timer.Enabled)
        control.StartTimer(given)
        control.Dispose()
        Assert.False(timer.Enabled)
    End Sub

End Class
