Imports ModellbahnCodierschalter

''' <summary>
''' Both conversions of both address windows, each window opened through frmMDI's menu. A switch is
''' set through CheckState, as a click does; the display is read by comparing each picture box's
''' image pixel by pixel with the LED resources.
''' </summary>
Public Class AdresseTests
    Inherits MitHauptfenster

    ' schalter(n) is switch n; only the numbers given are on afterwards.
    Private Sub Stelle(schalter As CheckBox(), ParamArray an As Integer())
        ' Index 0 holds Nothing so that schalter(n) is switch n, which is why the loop starts at
        ' 1; numbers in an that are out of range are ignored.
        For n = 1 To schalter.Length - 1
            ' Every switch is set on each call, so earlier settings on the same window never
            ' linger, and the order of an does not matter.
            schalter(n).CheckState = If(an.Contains(n), CheckState.Checked, CheckState.Unchecked)
        Next
    End Sub

    Private Function Angekreuzt(ParamArray schalter As CheckBox()) As String
        ' Names come in array order, joined by single spaces, and the result is an empty string
        ' when none is checked.
        Return String.Join(" ", schalter.Where(Function(s) s.Checked).Select(Function(s) s.Name))
    End Function

    ' The digits shown, from the left.
    Private Function Anzeige(ParamArray leds As PictureBox()) As String
        ' Each box is read on its own, so a wrong digit shows in the assertion at its own
        ' position.
        Return String.Concat(leds.Select(Function(led) Ziffer(CType(led.Image, Bitmap))))
    End Function

    Private Function Ziffer(bild As Bitmap) As String
        For n = 0 To 9
            Dim vorlage = CType(Global.ModellbahnCodierschalter.My.Resources.ResourceManager.GetObject("LED" & n), Bitmap)
            ' Sizes are compared first so GetPixel on the template stays in range; index i maps to
            ' column i Mod Width and row i \ Width, e.g. width 10 and i = 23 give (3, 2).
            If vorlage.Size = bild.Size AndAlso
               Enumerable.Range(0, bild.Width * bild.Height).All(Function(i) bild.GetPixel(i Mod bild.Width, i \ bild.Width) = vorlage.GetPixel(i Mod bild.Width, i \ bild.Width)) Then
                Return CStr(n)
            End If
        Next
        ' An image that matches no template yields "?" instead of throwing, so the failed
        ' assertion shows it.
        Return "?"
    End Function

    <Fact>
    Public Sub Lok_Schalter_ergeben_Adresse()
        Dim lok = Oeffne(Of frmAdresseLok)(mdi.LokAdresseToolStripMenuItem)
        ' The leading Nothing lines the array up with the one-based numbering in Stelle.
        Dim schalter = {Nothing, lok.ckb1, lok.ckb2, lok.ckb3, lok.ckb4, lok.ckb5, lok.ckb6, lok.ckb7, lok.ckb8}
        ' Listed leftmost first, which is the higher-numbered box.
        Dim leds = {lok.pbxLED2, lok.pbxLED1}

        Stelle(schalter, 2)
        Assert.Equal("79", Anzeige(leds))
        Stelle(schalter)
        Assert.Equal("00", Anzeige(leds))
        Stelle(schalter, 7, 5, 4)
        Assert.Equal("05", Anzeige(leds))
        Stelle(schalter, 1, 3, 5, 7)
        Assert.Equal("80", Anzeige(leds))
        ' This combination is rejected: the label reports an error and the display falls back to
        ' 00 rather than keeping the previous 80.
        Stelle(schalter, 1, 2)
        Assert.StartsWith("Fehler", lok.lblLokadresse.Text)
        Assert.Equal("00", Anzeige(leds))
    End Sub

    <Fact>
    Public Sub Lok_Adresse_ergibt_Schalter()
        Dim lok = Oeffne(Of frmAdresseLok)(mdi.LokAdresseToolStripMenuItem)
        ' Only the lower row is read, and Angekreuzt reports the names in this order.
        Dim unten = {lok.ckb11, lok.ckb21, lok.ckb31, lok.ckb41, lok.ckb51, lok.ckb61, lok.ckb71, lok.ckb81}

        ' Setting Value is enough; the switches follow without any further call.
        lok.nudLokadresse.Value = 5
        Assert.Equal("ckb41 ckb51 ckb71", Angekreuzt(unten))
        lok.nudLokadresse.Value = 80
        Assert.Equal("ckb11 ckb31 ckb51 ckb71", Angekreuzt(unten))
        lok.nudLokadresse.Value = 0
        Assert.Equal("", Angekreuzt(unten))
    End Sub

    <Fact>
    Public Sub Weiche_Schalter_ergeben_Adresse()
        Dim weiche = Oeffne(Of frmAdresseWeiche)(mdi.MagnetartikelAdresseToolStripMenuItem)
        Dim schalter = {Nothing, weiche.ckb1, weiche.ckb2, weiche.ckb3, weiche.ckb4, weiche.ckb5,
                        weiche.ckb6, weiche.ckb7, weiche.ckb8, weiche.ckb9, weiche.ckb10}
        Dim leds = {weiche.pbxLED3, weiche.pbxLED2, weiche.pbxLED1}

        ' Against 032 for switches 5 and 7, switch 9 lowers the display by one, switch 10 by two,
        ' and both together by three.
        Stelle(schalter, 5, 7)
        Assert.Equal("032", Anzeige(leds))
        Stelle(schalter, 5, 7, 9)
        Assert.Equal("031", Anzeige(leds))
        Stelle(schalter, 5, 7, 10)
        Assert.Equal("030", Anzeige(leds))
        Stelle(schalter, 5, 7, 9, 10)
        Assert.Equal("029", Anzeige(leds))
        Stelle(schalter, 1, 3, 5, 7)
        Assert.StartsWith("Fehler", weiche.lblMagAdresse.Text)
        ' After an error, a valid setting clears the label again and shows 000, so the error state
        ' does not stick.
        Stelle(schalter, 2)
        Assert.Equal("000", Anzeige(leds))
        Assert.Equal("", weiche.lblMagAdresse.Text)
    End Sub

    <Fact>
    Public Sub Weiche_Adresse_ergibt_Schalter()
        Dim weiche = Oeffne(Of frmAdresseWeiche)(mdi.MagnetartikelAdresseToolStripMenuItem)
        Dim unten = {weiche.ckb11, weiche.ckb21, weiche.ckb31, weiche.ckb41, weiche.ckb51,
                     weiche.ckb61, weiche.ckb71, weiche.ckb81, weiche.ckb91, weiche.ckb101}

        weiche.nudMagnetadresse.Value = 31
        Assert.Equal("ckb51 ckb71 ckb91", Angekreuzt(unten))
        weiche.nudMagnetadresse.Value = 1
        Assert.Equal("ckb21 ckb31 ckb51 ckb71 ckb91 ckb101", Angekreuzt(unten))
        weiche.nudMagnetadresse.Value = 256
        Assert.Equal("ckb21 ckb31 ckb61", Angekreuzt(unten))
    End Sub

End Class
