''' <summary>
''' Converts between a digital locomotive address and the positions of eight coding switches, shown
''' as two rows of check boxes. The first row (ckb1 to ckb8) is read by CheckBoxEvent, which turns
''' the switch pattern into an address and shows it as two digit images through SetNumber. The
''' second row (ckb11 to ckb81) is set by Codierschalterstellung from the value in nudLokadresse.
''' Both directions use the same pair weights, so the two rows agree for the same address. Load
''' attaches the first row's handlers, so it has to run before any switch reacts.
''' </summary>
Public Class frmAdresseLok

    Private Sub frmAdresseLok_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every box of the first row shares one handler, because the address depends on all eight
        ' boxes together.
        AddHandler ckb1.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb2.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb3.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb4.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb5.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb6.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb7.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb8.CheckStateChanged, AddressOf CheckBoxEvent

        lblLokadresse.Text = ""
        ' Shows 00 on the digit images until a switch is set.
        SetNumber(0)
        nudLokadresse.Value = 0
    End Sub

    Private Sub frmAdresseLok_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clsGlobal.FormSchliessen(Me.Name)
    End Sub

    Private Sub btnLokadressenInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLokadressenInfo.Click

        Dim msgTitle As String = "Digitale-Lokadressen"
        Dim Message As String = "Es können maximal 80 Lokadressen" & vbLf & _
                                "von 1 bis 80 codiert werden."

        MsgBox(Message, MsgBoxStyle.Information, msgTitle)

    End Sub

#Region "Codierschalter Checked"
    ''' <summary>
    ''' Each pair of boxes works as one three-position switch: off, the first box (double weight) or
    ''' the second box (single weight). The pair weights are 1, 3, 9 and 27, so the sum runs from 0
    ''' to 80.
    ''' </summary>
    Private Sub CheckBoxEvent(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Nummer As Integer = 0

        lblLokadresse.Text = ""
        ' Clearing first means that an invalid or empty pattern leaves the display at 00.
        SetNumber(0)

        ' Both boxes of one pair checked at once is not a valid switch position, so no address is
        ' computed.
        If (ckb1.Checked And ckb2.Checked) Or (ckb3.Checked And ckb4.Checked) Or (ckb5.Checked And ckb6.Checked) Or _
           (ckb7.Checked And ckb8.Checked) Then
            lblLokadresse.Text = "Fehler -" & vbLf & "ungültige" & vbLf & "Einstellung!"
            Exit Sub
        End If

        If ckb1.Checked = True Then
            Nummer = Nummer + 2
        End If
        If ckb2.Checked = True Then
            Nummer = Nummer + 1
        End If
        If ckb3.Checked = True Then
            Nummer = Nummer + 6
        End If
        If ckb4.Checked = True Then
            Nummer = Nummer + 3
        End If
        If ckb5.Checked = True Then
            Nummer = Nummer + 18
        End If
        If ckb6.Checked = True Then
            Nummer = Nummer + 9
        End If
        If ckb7.Checked = True Then
            Nummer = Nummer + 54
        End If
        If ckb8.Checked = True Then
            Nummer = Nummer + 27
        End If

        ' The sum is counted down from 80. For example, ckb1 and ckb3 give 2 + 6 = 8, so the
        ' address is 72. A sum of exactly 80 (ckb1, ckb3, ckb5 and ckb7) stays 80.
        If Nummer < 80 Then
            Nummer = 80 - Nummer
        End If

        ' With no box checked the sum is 0, which the step above would turn into 80. This forces
        ' it back to 0, so the display stays at 00.
        If ckb1.Checked = False And ckb2.Checked = False And ckb3.Checked = False And _
           ckb4.Checked = False And ckb5.Checked = False And ckb6.Checked = False And _
           ckb7.Checked = False And ckb8.Checked = False Then
            Nummer = 0
        End If

        If Nummer > 0 Then
            SetNumber(Nummer)
        End If

    End Sub
    ''' <summary>
    ''' Splits num into decimal digits and shows the units on pbxLED1 and the tens on pbxLED2, so 72
    ''' shows 2 and 7. Values above 99 leave both images unchanged.
    ''' </summary>
    Public Sub SetNumber(ByVal num As Integer)
        Dim zahl1 As String = "0"
        Dim zahl2 As String = "0"

        If num > 99 Then
            Exit Sub
        End If

        If num = 0 Then
            zahl1 = "0"
            zahl2 = "0"
        End If

        ' A one-digit value keeps the tens at 0, so 5 shows as 05.
        If num > 0 And Len(CStr(num)) = 1 Then
            zahl1 = CStr(num).Substring(0, 1)
        End If

        If Len(CStr(num)) = 2 Then
            zahl1 = CStr(num).Substring(1, 1)
            zahl2 = CStr(num).Substring(0, 1)
        End If

        Select Case zahl1
            Case "0"
                pbxLED1.Image = My.Resources.LED0
            Case "1"
                pbxLED1.Image = My.Resources.LED1
            Case "2"
                pbxLED1.Image = My.Resources.LED2
            Case "3"
                pbxLED1.Image = My.Resources.LED3
            Case "4"
                pbxLED1.Image = My.Resources.LED4
            Case "5"
                pbxLED1.Image = My.Resources.LED5
            Case "6"
                pbxLED1.Image = My.Resources.LED6
            Case "7"
                pbxLED1.Image = My.Resources.LED7
            Case "8"
                pbxLED1.Image = My.Resources.LED8
            Case "9"
                pbxLED1.Image = My.Resources.LED9
        End Select

        Select Case zahl2
            Case "0"
                pbxLED2.Image = My.Resources.LED0
            Case "1"
                pbxLED2.Image = My.Resources.LED1
            Case "2"
                pbxLED2.Image = My.Resources.LED2
            Case "3"
                pbxLED2.Image = My.Resources.LED3
            Case "4"
                pbxLED2.Image = My.Resources.LED4
            Case "5"
                pbxLED2.Image = My.Resources.LED5
            Case "6"
                pbxLED2.Image = My.Resources.LED6
            Case "7"
                pbxLED2.Image = My.Resources.LED7
            Case "8"
                pbxLED2.Image = My.Resources.LED8
            Case "9"
                pbxLED2.Image = My.Resources.LED9
        End Select
    End Sub
#End Region

#Region "Lokadresse durch Codierschalter einstellen anzeigen"
    Private Sub nudLokadresse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLokadresse.ValueChanged
        Codierschalterstellung()
    End Sub
    ''' <summary>
    ''' Sets the second row of switches to the pattern for the upDown value, the reverse of
    ''' CheckBoxEvent.
    ''' </summary>
    Private Sub Codierschalterstellung()
        Dim Nummer As Integer = 0
        ' All boxes are cleared first, so only the ones chosen below stay checked.
        ckb11.Checked = False
        ckb21.Checked = False
        ckb31.Checked = False
        ckb41.Checked = False
        ckb51.Checked = False
        ckb61.Checked = False
        ckb71.Checked = False
        ckb81.Checked = False

        Nummer = CInt(nudLokadresse.Value)
        ' Uses the same count-down from 80 as CheckBoxEvent. 0 and 80 are left unchanged, so 0
        ' checks nothing and 80 checks the first box of every pair.
        If Nummer < 80 And Nummer > 0 Then
            Nummer = 80 - Nummer
        End If

        ' Subtracting the weights from largest to smallest picks at most one box per pair for
        ' values up to 80. For example, address 72 gives 8, which sets ckb31 (6) and then ckb11
        ' (2).
        If Nummer >= 54 Then
            Nummer = Nummer - 54
            ckb71.Checked = True
        End If
        If Nummer >= 27 Then
            Nummer = Nummer - 27
            ckb81.Checked = True
        End If
        If Nummer >= 18 Then
            Nummer = Nummer - 18
            ckb51.Checked = True
        End If
        If Nummer >= 9 Then
            Nummer = Nummer - 9
            ckb61.Checked = True
        End If
        If Nummer >= 6 Then
            Nummer = Nummer - 6
            ckb31.Checked = True
        End If
        If Nummer >= 3 Then
            Nummer = Nummer - 3
            ckb41.Checked = True
        End If
        If Nummer >= 2 Then
            Nummer = Nummer - 2
            ckb11.Checked = True
        End If
        If Nummer >= 1 Then
            Nummer = Nummer - 1
            ckb21.Checked = True
        End If

    End Sub
#End Region

End Class
