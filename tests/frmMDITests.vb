Imports ModellbahnCodierschalter

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test on its own shown frmMDI; closing it afterwards also closes its children, so the
''' register of open windows starts empty for the next test.
''' </summary>
Public MustInherit Class MitHauptfenster
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own main window through
    ''' this field and the constructor.
    ''' </summary>
    Protected ReadOnly mdi As New frmMDI

    Public Sub New()
        mdi.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the shown window also disposes it.
        mdi.Close()
    End Sub

    Protected Function Oeffne(Of T As Form)(menue As ToolStripMenuItem) As T
        menue.PerformClick()
        ' Single throws unless exactly one child of type T exists, so this also checks that the
        ' click opened exactly one window.
        Return mdi.MdiChildren.OfType(Of T).Single()
    End Function
End Class

''' <summary>
''' The main window's menu.
''' </summary>
Public Class frmMDITests
    Inherits MitHauptfenster

    <Fact>
    Public Sub Programm_startet_und_bleibt_offen()
        ' Runs the built program as its own process under mono; the path is quoted in case it
        ' contains spaces.
        Dim start As New ProcessStartInfo("mono", """" & GetType(frmMDI).Assembly.Location & """") With {
            .UseShellExecute = False, .RedirectStandardError = True}
        Dim programm = Process.Start(start)
        Try
            ' WaitForExit returns False when the process is still running after five seconds,
            ' which is the passing case; Finally kills it even when the assertion fails.
            Assert.False(programm.WaitForExit(5000))
        Finally
            programm.Kill()
        End Try
        ' This is read after the kill, so the error stream holds everything the program wrote
        ' while it ran.
        Assert.DoesNotContain("Exception", programm.StandardError.ReadToEnd())
    End Sub

    <Fact>
    Public Sub Beenden_schliesst_das_Hauptfenster()
        mdi.BeendenToolStripMenuItem.PerformClick()
        ' This passes because Close on a shown, non-modal form disposes it.
        Assert.True(mdi.IsDisposed)
    End Sub

    <Fact>
    Public Sub Ansicht_ordnet_die_Fenster_an()
        Dim lok = Oeffne(Of frmAdresseLok)(mdi.LokAdresseToolStripMenuItem)
        Dim weiche = Oeffne(Of frmAdresseWeiche)(mdi.MagnetartikelAdresseToolStripMenuItem)

        ' Tiling horizontally stacks the two windows, tiling vertically places them side by side,
        ' and cascading offsets them on both axes.
        mdi.FensterHorizontalAngeordnetToolStripMenuItem.PerformClick()
        Assert.Equal(lok.Left, weiche.Left)
        Assert.NotEqual(lok.Top, weiche.Top)

        mdi.FensterVertikalAngeordnetToolStripMenuItem.PerformClick()
        Assert.Equal(lok.Top, weiche.Top)
        Assert.NotEqual(lok.Left, weiche.Left)

        mdi.FensterÜberlappendToolStripMenuItem.PerformClick()
        Assert.NotEqual(lok.Left, weiche.Left)
        Assert.NotEqual(lok.Top, weiche.Top)
    End Sub

    <Fact>
    Public Sub Statusleiste_wird_aus_und_wieder_eingeschaltet()
        ' The menu item toggles, so two clicks bring the status bar back.
        mdi.StatusleisteAnzeigenToolStripMenuItem.PerformClick()
        Assert.False(mdi.StatusStrip1.Visible)
        mdi.StatusleisteAnzeigenToolStripMenuItem.PerformClick()
        Assert.True(mdi.StatusStrip1.Visible)
    End Sub

    ' Shows the window once however often it is clicked, and again after it was closed.
    Private Function NurEinmal(Of T As Form)(menue As ToolStripMenuItem) As T
        Dim fenster = Oeffne(Of T)(menue)
        ' A second click must not add a second child.
        menue.PerformClick()
        Assert.Single(mdi.MdiChildren)
        fenster.Close()
        Assert.Empty(mdi.MdiChildren)
        ' Opening the window again only works if closing it took its name out of the shared
        ' register.
        Return Oeffne(Of T)(menue)
    End Function

    <Fact>
    Public Sub Lokadresse_wird_nur_einmal_gezeigt()
        NurEinmal(Of frmAdresseLok)(mdi.LokAdresseToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub Magnetartikeladresse_wird_nur_einmal_gezeigt()
        NurEinmal(Of frmAdresseWeiche)(mdi.MagnetartikelAdresseToolStripMenuItem)
    End Sub

    <Fact>
    Public Sub Info_wird_nur_einmal_gezeigt_mit_dem_Titel()
        Dim info = NurEinmal(Of frmAbout)(mdi.InfoÜberToolStripMenuItem)
        Assert.Contains("ModellbahnCodierschalter", info.lblTitel.Text)
    End Sub

    <Fact>
    Public Sub Alle_Fenster_schliessen_und_wieder_oeffnen()
        mdi.LokAdresseToolStripMenuItem.PerformClick()
        mdi.MagnetartikelAdresseToolStripMenuItem.PerformClick()
        ' Both windows must open again afterwards, so closing all of them must leave neither one
        ' counted as open.
        mdi.AlleFensterSchließenToolStripMenuItem.PerformClick()
        Assert.Empty(mdi.MdiChildren)
        mdi.LokAdresseToolStripMenuItem.PerformClick()
        mdi.MagnetartikelAdresseToolStripMenuItem.PerformClick()
        Assert.Equal(2, mdi.MdiChildren.Length)
    End Sub

End Class
