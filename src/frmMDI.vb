''' <summary>
''' Holds the menu handlers of the MDI parent window: closing the application, arranging or closing
''' its child windows, toggling the status bar, and opening three child forms. Each opening handler
''' builds a new form, uses its Name as the key for clsGlobal.FormularOffen, and shows and registers
''' it through clsGlobal.FormularOeffnen only when that check returns False. Otherwise the new
''' instance is discarded.
''' </summary>
Public Class frmMDI

    Private Sub frmMDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        ' Closing the MDI parent also closes its child windows.
        Me.Close()
    End Sub

    Private Sub FensterHorizontalAngeordnetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FensterHorizontalAngeordnetToolStripMenuItem.Click
        'Neudimensionierung der Formulare
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)
    End Sub

    Private Sub FensterVertikalAngeordnetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FensterVertikalAngeordnetToolStripMenuItem.Click
        'Neudimensionierung der Formulare
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileVertical)
    End Sub

    Private Sub FensterÜberlappendToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FensterÜberlappendToolStripMenuItem.Click
        'Fenster überlappend anordnen
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.Cascade)
    End Sub

    Private Sub AlleFensterSchließenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleFensterSchließenToolStripMenuItem.Click
        'alle Fenster schließen
        ' MdiChildren hands back an array built before the loop, so closing children inside it
        ' does not upset the iteration.
        For Each frmX As Form In Me.MdiChildren
            frmX.Close()
        Next
    End Sub

    'Statusleiste anzeigen ein-/ausschalten
    Private Sub StatusleisteAnzeigenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusleisteAnzeigenToolStripMenuItem.Click
        'this will work regardless of checked/unchecked:
        If Me.StatusleisteAnzeigenToolStripMenuItem.Checked Then

            ' The status bar's visibility follows the menu item's Checked state as it stands when
            ' the click is handled.
            Me.StatusStrip1.Visible = True
        Else
            Me.StatusStrip1.Visible = False
        End If
    End Sub

    'Formular mit Codierschalter 1 anzeigen
    Private Sub LokAdresseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LokAdresseToolStripMenuItem.Click
        ' The form is built before the check because its Name is the key that clsGlobal looks up.
        Dim frmX As New frmAdresseLok

        'Pr]fen ob Formular bereits geöffnet
        If clsGlobal.FormularOffen(frmX.Name) = False Then

            ' Setting MdiParent before Show makes the form open inside this window rather than as
            ' a separate top-level window.
            frmX.MdiParent = Me
            frmX.Show()

            ' The form is registered under its Name only after it is shown, so a later click finds
            ' it open.
            Call clsGlobal.FormularOeffnen(frmX.Name)
        Else
            ' This instance was never shown, so it is disposed to release its handle and
            ' resources.
            frmX.Dispose()
        End If

    End Sub

    Private Sub MagnetartikelAdresseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MagnetartikelAdresseToolStripMenuItem.Click
        ' Follows the same check, show and register steps as the locomotive address form.
        Dim frmX As New frmAdresseWeiche

        'Pr]fen ob Formular bereits geöffnet
        If clsGlobal.FormularOffen(frmX.Name) = False Then

            frmX.MdiParent = Me
            frmX.Show()

            Call clsGlobal.FormularOeffnen(frmX.Name)
        Else
            frmX.Dispose()
        End If

    End Sub

    Private Sub InfoÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoÜberToolStripMenuItem.Click
        ' The About form uses the same single-instance check.
        Dim frmX As New frmAbout

        'Pr]fen ob Formular bereits geöffnet
        If clsGlobal.FormularOffen(frmX.Name) = False Then

            frmX.MdiParent = Me
            frmX.Show()

            Call clsGlobal.FormularOeffnen(frmX.Name)
        Else
            frmX.Dispose()
        End If
    End Sub
End Class
