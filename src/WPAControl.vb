' A WinForms control that fills a text box with generated codes from a WPA object and can copy
' them to the clipboard. The length box drives a bit-size label. The character combo shows or
' hides a panel of letter, number and symbol checkboxes. Generate reads those boxes to choose a
' WPA call, while the random button uses a fixed length for each security type.
Imports System.Windows.Forms

Public Class WPAControl

    Private Sub WPAControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Sub numLength_ValueChanged(sender As Object, e As EventArgs) Handles numLength.ValueChanged
        ' Each length unit is counted as 8 bits (2 × 4), so a length of 8 shows "64-bit".
        lblSecurityType.Text = Val(numLength.Value * 2 * 4) & "-bit"
    End Sub

    Private Sub btnGenerate_Click(sender As Object, e As EventArgs) Handles btnGenerate.Click
        Dim keyGen As New WPA

        If combChars.SelectedIndex = 0 Then
            txtSecurityCode.Text = keyGen.GenerateCustom(numLength.Value)
        ElseIf combChars.SelectedIndex = 1 Then

            Dim intNumOfCheck As Integer = 0
            ' Every control in panelCustom is cast to CheckBox, so the panel must hold only
            ' checkboxes.
            For Each ctrl As Control In panelCustom.Controls
                If CType(ctrl, CheckBox).Checked = True Then
                    intNumOfCheck += 1
                End If
            Next

            If intNumOfCheck = 1 Then

                If cbLetters.Checked = True Then
                    ' The second argument is the count of checked sets and the flags say which
                    ' sets, so the count always matches the number of True flags.
                    txtSecurityCode.Text = keyGen.GenerateManualCustom(numLength.Value, 1, True, False, False)
                ElseIf cbNumbers.Checked = True Then
                    txtSecurityCode.Text = keyGen.GenerateManualCustom(numLength.Value, 1, False, True, False)
                ElseIf cbSymbols.Checked = True Then
                    txtSecurityCode.Text = keyGen.GenerateManualCustom(numLength.Value, 1, False, False, True)
                End If

            Else 'Second Condition: Two or all options are selected

                Dim blnCustomL, blnCustomN, blnCustomS As Boolean

                If cbLetters.Checked = True Then
                    blnCustomL = True
                Else
                    blnCustomL = False

                End If

                If cbNumbers.Checked = True Then
                    blnCustomN = True
                Else
                    blnCustomN = False
                End If

                If cbSymbols.Checked = True Then
                    blnCustomS = True
                Else
                    blnCustomS = False
                End If

                ' With no box checked the count is 0, no branch runs and the text box keeps its
                ' old value.
                If intNumOfCheck = 2 Then

                    txtSecurityCode.Text = keyGen.GenerateManualCustom(numLength.Value, 2, blnCustomL, blnCustomN, blnCustomS)

                ElseIf intNumOfCheck = 3 Then

                    txtSecurityCode.Text = keyGen.GenerateManualCustom(numLength.Value, 3, blnCustomL, blnCustomN, blnCustomS)

                End If

            End If

        End If

    End Sub

    Private Sub btnGenerateRandom_Click(sender As Object, e As EventArgs) Handles btnGenerateRandom.Click

        Dim keyGen As New WPA
        ' Indexes 0, 1 and 2 ask for 8, 20 and 63 characters, matching 64, 160 and 504 bits at 8
        ' bits each, and no selection (-1) changes nothing.
        Select Case cbSecurityType.SelectedIndex
            Case 0
                txtSecurityCode.Text = keyGen.Generate64Bits(8)
            Case 1
                txtSecurityCode.Text = keyGen.Generate160Bits(20)
            Case 2
                txtSecurityCode.Text = keyGen.Generate504Bits(63)
        End Select

    End Sub

    Private Sub combChars_TextChanged(sender As Object, e As EventArgs) Handles combChars.TextChanged

        ' Index 0 uses GenerateCustom, which ignores the checkboxes, so the panel is hidden.
        If combChars.SelectedIndex = 0 Then
            panelCustom.Visible = False
        Else
            panelCustom.Visible = True
        End If

    End Sub

    Private Sub btnClipboard_Click(sender As Object, e As EventArgs) Handles btnClipboard.Click

        ' Clipboard.SetText throws on an empty string, so an empty box is skipped.
        If txtSecurityCode.TextLength > 0 Then
            Clipboard.SetText(txtSecurityCode.Text)
        End If

    End Sub

End Class
