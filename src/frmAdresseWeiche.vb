''' <summary>
''' Converts between a magnetic accessory address from 1 to 256 and the settings of a ten-position
''' coding switch, in both directions. Ticking any of ckb1 to ckb10 runs CheckBoxEvent.
''' CheckBoxEvent rejects invalid switch combinations, derives the address and passes it to
''' SetNumber, which shows it on three digit images; SetNumber(0) resets that display to 000.
''' Changing nudMagnetadresse runs Codierschalterstellung, which works the same formula backwards
''' and ticks the matching boxes ckb11 to ckb101.
''' </summary>
Public Class frmAdresseWeiche
    Private Sub frmAdresseWeiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every box triggers the same recalculation, because the address depends on all ten boxes
        ' together.
        AddHandler ckb1.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb2.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb3.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb4.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb5.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb6.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb7.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb8.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb9.CheckStateChanged, AddressOf CheckBoxEvent
        AddHandler ckb10.CheckStateChanged, AddressOf CheckBoxEvent

        ' Starts with an empty message and 000 shown, the same state CheckBoxEvent falls back to.
        lblMagAdresse.Text = ""
        Me.SetNumber(0)
    End Sub
    Private Sub frmAdresseWeiche_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clsGlobal.FormSchliessen(Me.Name)
    End Sub
    Private Sub btnMagadressenInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMagadressenInfo.Click
        Dim msgTitle As String = "Digitale-Magnetartikeladressen"
        ' The 1 to 256 range stated here is the same range CheckBoxEvent accepts before it
        ' displays an address.
        Dim Message As String = "Es können maximal 256 Magnetartikel-" & vbLf & _
                                "adressen (Weichen und/oder Signale)" & vbLf & _
                                "von 1 bis 256 codiert werden."
        MsgBox(Message, MsgBoxStyle.Information, msgTitle)
    End Sub
    ' update text field for every checkbox event
    Private Sub CheckBoxEvent(ByVal sender As Object, ByVal e As EventArgs)
        Dim Nummer As Integer = 0
        ' Clearing first means an invalid combination, or an address outside 1 to 256, leaves the
        ' error text or 000 showing rather than a stale value.
        lblMagAdresse.Text = ""
        Me.SetNumber(0)

        ' Boxes come in pairs (1-2, 3-4, 5-6, 7-8) that each act as one base-3 digit, so ticking
        ' both boxes of a pair is rejected.
        If ckb1.Checked And ckb2.Checked _
        Or ckb3.Checked And ckb4.Checked _
        Or ckb5.Checked And ckb6.Checked _
        Or ckb7.Checked And ckb8.Checked Then
            lblMagAdresse.Text = "Fehler -" & vbLf & "ungültige" & vbLf & "Einstellung!"

        ElseIf ckb1.Checked And ckb3.Checked And ckb5.Checked And ckb7.Checked Then
            lblMagAdresse.Text = "Fehler -" & vbLf & "ungültige" & vbLf & "Einstellung!"

        Else
            ' calculate current magnet-adress
            If ckb1.Checked Then
                ' The first box of each pair weighs 2 x 3^k and the second weighs 3^k, so once the
                ' rejected cases are excluded the sum lies between 0 and 79.
                Nummer += 2
            End If
            If ckb2.Checked Then
                Nummer += 1
            End If
            If ckb3.Checked Then
                Nummer += 6
            End If
            If ckb4.Checked Then
                Nummer += 3
            End If
            If ckb5.Checked Then
                Nummer += 18
            End If
            If ckb6.Checked Then
                Nummer += 9
            End If
            If ckb7.Checked Then
                Nummer += 54
            End If
            If ckb8.Checked Then
                Nummer += 27
            End If

            ' The sum counts down from 80 in groups of four addresses, and ckb9 and ckb10 pick the
            ' address within the group. Example: ckb2, ckb3, ckb5 and ckb7 give 1+6+18+54 = 79, so
            ' (80 - 79) * 4 = 4; with ckb9 and ckb10 also ticked it becomes 4 - 1 - 2 = 1.
            If (Nummer < 80) Then
                Nummer = (80 - Nummer) * 4
                If ckb9.Checked Then
                    Nummer -= 1
                End If
                If ckb10.Checked Then
                    Nummer -= 2
                End If
            End If

            ' When no pair box is ticked, no address is set, whatever ckb9 and ckb10 say.
            If Not (ckb1.Checked) And Not (ckb2.Checked) And Not (ckb3.Checked) And Not (ckb4.Checked) And Not (ckb5.Checked) And Not (ckb6.Checked) And Not (ckb7.Checked) And Not (ckb8.Checked) Then
                Nummer = 0
            End If
            ' Results above 256 are not displayed and 000 remains; for example, ckb1 alone gives
            ' (80 - 2) * 4 = 312.
            If Nummer > 0 And Nummer <= 256 Then
                Me.SetNumber(Nummer)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows num on three digit images: pbxLED1 gets the units, pbxLED2 the tens and pbxLED3 the
    ''' hundreds, and unused leading positions show 0. Numbers above 999 leave the images unchanged.
    ''' </summary>
    Public Sub SetNumber(ByVal num As Integer)
        Dim zahl1 As String = "0"
        Dim zahl2 As String = "0"
        Dim zahl3 As String = "0"

        If num > 999 Then
            Exit Sub
        Else
            If num = 0 Then
                zahl1 = "0"
                zahl2 = "0"
                zahl3 = "0"
            End If
            ' Digits are taken from the decimal string according to its length. For example, 42
            ' gives zahl1 = "2" and zahl2 = "4", while zahl3 stays "0".
            If num > 0 And Len(CStr(num)) = 1 Then
                zahl1 = CStr(num).Substring(0, 1)
            End If
            If Len(CStr(num)) = 2 Then
                zahl1 = CStr(num).Substring(1, 1)
                zahl2 = CStr(num).Substring(0, 1)
            End If
            If Len(CStr(num)) = 3 Then
                zahl1 = CStr(num).Substring(2, 1)
                zahl2 = CStr(num).Substring(1, 1)
                zahl3 = CStr(num).Substring(0, 1)
            End If

            ' Each digit character selects the matching LED resource image.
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
            Select Case zahl3
                Case "0"
                    pbxLED3.Image = My.Resources.LED0
                Case "1"
                    pbxLED3.Image = My.Resources.LED1
                Case "2"
                    pbxLED3.Image = My.Resources.LED2
                Case "3"
                    pbxLED3.Image = My.Resources.LED3
                Case "4"
                    pbxLED3.Image = My.Resources.LED4
                Case "5"
                    pbxLED3.Image = My.Resources.LED5
                Case "6"
                    pbxLED3.Image = My.Resources.LED6
                Case "7"
                    pbxLED3.Image = My.Resources.LED7
                Case "8"
                    pbxLED3.Image = My.Resources.LED8
                Case "9"
                    pbxLED3.Image = My.Resources.LED9
            End Select
        End If
    End Sub
    Private Sub nudMagnetadresse_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudMagnetadresse.ValueChanged

        Codierschalterstellung()
    End Sub
    ''' <summary>
    ''' Inverts CheckBoxEvent's formula. From the address in nudMagnetadresse it ticks ckb91 and
    ''' ckb101 for the position within a group of four, then encodes the group as base-3 digits on
    ''' the pair boxes ckb11 to ckb81.
    ''' </summary>
    Private Sub Codierschalterstellung()
        Dim Nummer As Integer = 0
        Dim anzahlPorts As Integer = 0

        ' All boxes are cleared first, so only the boxes set below stay ticked.
        ckb11.Checked = False
        ckb21.Checked = False
        ckb31.Checked = False
        ckb41.Checked = False
        ckb51.Checked = False
        ckb61.Checked = False
        ckb71.Checked = False
        ckb81.Checked = False
        ckb91.Checked = False
        ckb101.Checked = False

        Nummer = nudMagnetadresse.Value

        ' The address is rounded up to the next multiple of four. The amount added (3, 2 or 1) is
        ' what the ticked ckb91 and ckb101 stand for, matching ckb9 = 1 and ckb10 = 2 in
        ' CheckBoxEvent.
        anzahlPorts = Nummer Mod 4

        Select Case anzahlPorts
            Case 1
                Nummer += 3
                ckb91.Checked = True
                ckb101.Checked = True
            Case 2
                Nummer += 2
                ckb101.Checked = True
            Case 3
                Nummer += 1
                ckb91.Checked = True
        End Select
        Nummer \= 4

        ' Reverses (80 - sum) * 4. For example, address 1 rounds up to 4, 4 \ 4 = 1, and 80 - 1 =
        ' 79.
        If Nummer < 80 And Nummer > 0 Then
            Nummer = 80 - Nummer
        End If

        ' Greedy subtraction from the largest weight yields the base-3 digits. For 79 it ticks
        ' ckb71 (54), ckb51 (18), ckb31 (6) and ckb21 (1), the same boxes that produce 79 in
        ' CheckBoxEvent. For values from 1 to 79, at most one box of each pair gets ticked.
        If Nummer >= 54 Then
            Nummer -= 54
            ckb71.Checked = True
        End If
        If Nummer >= 27 Then
            Nummer -= 27
            ckb81.Checked = True
        End If
        If Nummer >= 18 Then
            Nummer -= 18
            ckb51.Checked = True
        End If
        If Nummer >= 9 Then
            Nummer -= 9
            ckb61.Checked = True
        End If
        If Nummer >= 6 Then
            Nummer -= 6
            ckb31.Checked = True
        End If
        If Nummer >= 3 Then
            Nummer -= 3
            ckb41.Checked = True
        End If
        If Nummer >= 2 Then
            Nummer -= 2
            ckb11.Checked = True
        End If
        If Nummer >= 1 Then
            Nummer -= 1
            ckb21.Checked = True
        End If
    End Sub
End Class
