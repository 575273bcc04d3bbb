' Edits a six-octet MAC address, with each octet typed as two hex digits in its own text box,
' txtMAC1 to txtMAC6. The property setters write both a backing field and the box, and Load pushes
' the fields into the boxes through those setters. Key handlers filter input to hex digits and
' move focus between boxes. TextChanged copies each box back into its field. The getters read the
' box text rather than the field.
Imports System.Windows.Forms

Public Class MACAddr

    ''' <summary>
    ''' Each octet's field starts at &amp;HFF, so a box shows FF after Load unless a setter ran
    ''' first. Values set before Load are kept here until Load copies them into the boxes.
    ''' </summary>
    Dim _MAC1 As UInt16 = &HFF
    Dim _MAC2 As UInt16 = &HFF
    Dim _MAC3 As UInt16 = &HFF
    Dim _MAC4 As UInt16 = &HFF
    Dim _MAC5 As UInt16 = &HFF
    Dim _MAC6 As UInt16 = &HFF

    Public Property MAC1() As UInt16
        Get
            ' The value is parsed from the box, not the field. The "&H0" prefix makes an empty box
            ' read as 0, and "1A" becomes "&H01A", which is 26.
            Return (CUShort("&H0" & txtMAC1.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC1 = value
            ' Prefixing "0" and keeping the right two characters pads to two digits: 5 shows as
            ' "05" and 255 as "FF". A value above &HFF shows only its last two digits, so &H1AB
            ' displays "AB" while the field keeps &H1AB.
            txtMAC1.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property
    Public Property MAC2() As UInt16
        Get
            Return (CUShort("&H0" & txtMAC2.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC2 = value
            txtMAC2.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property
    Public Property MAC3() As UInt16
        Get
            Return (CUShort("&H0" & txtMAC3.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC3 = value
            txtMAC3.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property
    Public Property MAC4() As UInt16
        Get
            Return (CUShort("&H0" & txtMAC4.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC4 = value
            txtMAC4.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property
    Public Property MAC5() As UInt16
        Get
            Return (CUShort("&H0" & txtMAC5.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC5 = value
            txtMAC5.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property
    Public Property MAC6() As UInt16
        Get
            Return (CUShort("&H0" & txtMAC6.Text))
        End Get
        Set(ByVal value As UInt16)
            _MAC6 = value
            txtMAC6.Text = Strings.Right("0" & Hex(value), 2)
        End Set
    End Property

    ''' <summary>
    ''' Running the stored values through the setters fills the boxes with either the defaults or
    ''' values assigned before the control loaded.
    ''' </summary>
    Private Sub MACAddr_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MAC1 = _MAC1
        MAC2 = _MAC2
        MAC3 = _MAC3
        MAC4 = _MAC4
        MAC5 = _MAC5
        MAC6 = _MAC6
    End Sub
    Private Sub txtMAC1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMAC6.KeyPress, txtMAC5.KeyPress, txtMAC4.KeyPress, txtMAC3.KeyPress, txtMAC2.KeyPress, txtMAC1.KeyPress
        ' Enter or "." acts as a separator: the key is swallowed and focus moves to the next box,
        ' with its text selected so typing replaces it. In txtMAC6 the key is only swallowed.
        If e.KeyChar = vbCr Or e.KeyChar = "." Then
            e.Handled = True
            Select Case sender.name
                Case txtMAC1.Name
                    txtMAC2.Focus()
                    txtMAC2.SelectAll()
                Case txtMAC2.Name
                    txtMAC3.Focus()
                    txtMAC3.SelectAll()
                Case txtMAC3.Name
                    txtMAC4.Focus()
                    txtMAC4.SelectAll()
                Case txtMAC4.Name
                    txtMAC5.Focus()
                    txtMAC5.SelectAll()
                Case txtMAC5.Name
                    txtMAC6.Focus()
                    txtMAC6.SelectAll()
            End Select
        Else

            Select Case e.KeyChar
                Case "0" To "9", vbBack, "."

                Case "a" To "f"
                    ' Lowercase a–f is shifted to uppercase by subtracting 32 from the code, so
                    ' 'a' (97) becomes 'A' (65).
                    e.KeyChar = Chr(Asc(e.KeyChar) - 32)
                Case "A" To "F"

                Case Else
                    ' Any other character is discarded, so only hex digits and Backspace reach the
                    ' box.
                    e.Handled = True
            End Select
        End If
    End Sub

    Private Sub txtMAC6_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMAC6.KeyUp, txtMAC5.KeyUp, txtMAC4.KeyUp, txtMAC3.KeyUp, txtMAC2.KeyUp, txtMAC1.KeyUp
        ' Ctrl+C is skipped so copying from a full box does not move focus away.
        If e.KeyValue = Keys.C And e.Control Then Exit Sub
        ' After the second digit lands, typing a hex digit advances to the next box with its text
        ' selected. Backspace is excluded so editing a full box does not jump.
        If Len(sender.text) >= 2 And e.KeyValue <> Keys.Back Then
            Select Case e.KeyValue
                ' Other keys, such as Tab or the arrows, never jump focus.
                Case Keys.D0 To Keys.D9, Keys.NumPad0 To Keys.NumPad9, Keys.A To Keys.F
                    Select Case sender.name
                        Case txtMAC1.Name
                            txtMAC2.Focus()
                            txtMAC2.SelectAll()
                        Case txtMAC2.Name
                            txtMAC3.Focus()
                            txtMAC3.SelectAll()
                        Case txtMAC3.Name
                            txtMAC4.Focus()
                            txtMAC4.SelectAll()
                        Case txtMAC4.Name
                            txtMAC5.Focus()
                            txtMAC5.SelectAll()
                        Case txtMAC5.Name
                            txtMAC6.Focus()
                            txtMAC6.SelectAll()
                    End Select
            End Select

        End If

    End Sub

    Private Sub txtMAC6_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMAC6.KeyDown, txtMAC5.KeyDown, txtMAC4.KeyDown, txtMAC3.KeyDown, txtMAC2.KeyDown, txtMAC1.KeyDown
        ' KeyDown fires before the Backspace deletes anything, so only a Backspace in an already
        ' empty box moves back. It focuses the previous box with the caret at its end. txtMAC1 has
        ' no previous box.
        If Len(sender.text) = 0 And e.KeyValue = Keys.Back Then
            Select Case sender.name
                Case txtMAC6.Name
                    txtMAC5.Focus()
                    txtMAC5.SelectionStart = Len(txtMAC5.Text)
                Case txtMAC5.Name
                    txtMAC4.Focus()
                    txtMAC4.SelectionStart = Len(txtMAC4.Text)
                Case txtMAC4.Name
                    txtMAC3.Focus()
                    txtMAC3.SelectionStart = Len(txtMAC3.Text)
                Case txtMAC3.Name
                    txtMAC2.Focus()
                    txtMAC2.SelectionStart = Len(txtMAC2.Text)
                Case txtMAC2.Name
                    txtMAC1.Focus()
                    txtMAC1.SelectionStart = Len(txtMAC1.Text)
            End Select

        End If

    End Sub


    Private Sub txtMAC1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC1.TextChanged
        ' Val reads the box as hex, so "3C" stores 60, and an empty box gives "&H", which Val
        ' reads as 0. This keeps the field matching what the user typed.
        _MAC1 = Val("&H" & txtMAC1.Text)
    End Sub
    Private Sub txtMAC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC2.TextChanged
        _MAC2 = Val("&H" & txtMAC2.Text)
    End Sub
    Private Sub txtMAC3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC3.TextChanged
        _MAC3 = Val("&H" & txtMAC3.Text)
    End Sub
    Private Sub txtMAC4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC4.TextChanged
        _MAC4 = Val("&H" & txtMAC4.Text)
    End Sub
    Private Sub txtMAC5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC5.TextChanged
        _MAC5 = Val("&H" & txtMAC5.Text)
    End Sub
    Private Sub txtMAC6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMAC6.TextChanged
        _MAC6 = Val("&H" & txtMAC6.Text)
    End Sub
End Class
