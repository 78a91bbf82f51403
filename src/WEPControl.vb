''' <summary>
''' Generates WEP keys in two ways: a preset size chosen in cbSecurityType is filled into the ASCII
''' and hex boxes by a new WEP object, or a typed phrase is used as the ASCII key and its hex form
''' comes from GenerateCustom. Phrase length controls the custom button and both labels.
''' </summary>
Public Class WEPControl

    Private Sub WEPControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub btnGenerateRandomWEP_Click(sender As Object, e As EventArgs) Handles btnGenerateRandomWEP.Click
        ' With no selection (index -1) or any index above 3, nothing is generated.
        Select Case cbSecurityType.SelectedIndex
            Case 0
                Dim keyGen As New WEP
                keyGen.Generate64Bits(Me.txtAscii.Text, Me.txtHex.Text)

            Case 1
                Dim keyGen As New WEP
                keyGen.Generate128Bits(Me.txtAscii.Text, Me.txtHex.Text)

            Case 2
                Dim keyGen As New WEP
                keyGen.Generate152Bits(Me.txtAscii.Text, Me.txtHex.Text)

            Case 3
                Dim keyGen As New WEP
                keyGen.Generate256Bits(Me.txtAscii.Text, Me.txtHex.Text)
        End Select
    End Sub

    Private Sub txtPhrase_TextChanged(sender As Object, e As EventArgs) Handles txtPhrase.TextChanged
        ' Phrases shorter than five characters keep the custom button disabled.
        If txtPhrase.TextLength >= 5 Then
            btnGenerateWEPCustom.Enabled = True
        Else : btnGenerateWEPCustom.Enabled = False
        End If

        If txtPhrase.TextLength > 0 Then
            ' Each character counts as two hex digits of 4 bits, plus 24; for example, 5
            ' characters give 64-bit and 13 give 128-bit.
            Me.lblSecurityType.Text = ((txtPhrase.TextLength * 2 * 4) + 24) & "-bit"
        Else : lblSecurityType.Text = "0-bit"
        End If

        Me.lblWEPCustomLength.Text = txtPhrase.TextLength
    End Sub

    Private Sub btnGenerateWEPCustom_Click(sender As Object, e As EventArgs) Handles btnGenerateWEPCustom.Click
        Dim keyGen As New WEP
        Me.txtAscii.Text = txtPhrase.Text
        Me.txtHex.Text = keyGen.GenerateCustom(Me.txtPhrase.Text)
    End Sub

    Private Sub btnCopyAscii_Click(sender As Object, e As EventArgs) Handles btnCopyAscii.Click
        ' Clipboard.SetText rejects an empty string, so empty boxes are skipped.
        If txtAscii.TextLength > 0 Then
            Clipboard.SetText(Me.txtAscii.Text)
        End If
    End Sub

    Private Sub btnCopyHex_Click(sender As Object, e As EventArgs) Handles btnCopyHex.Click
        If txtHex.TextLength > 0 Then
            Clipboard.SetText(Me.txtHex.Text)
        End If
    End Sub
End Class
