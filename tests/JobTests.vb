Imports System.Reflection
Imports Wireless_Security_Key_Generator

' Each test drives a MainForm made the way My.Application makes it, shown under Xvfb.
Public Class JobTests
    Implements IDisposable

    ''' <summary>
    ''' Every character that a random WEP or WPA key, or a WPA custom key using the default set, may
    ''' contain. Generated keys are checked against it one character at a time.
    ''' </summary>
    Private Const AllowedChars As String = "!""#$%&'()*+,-./0123456789:;<=>?@ABCDEFGHIJKLMNOPQRSTUVWXYZ[\]^_`abcdefghijklmnopqrstuvwxyz{|}~"
    Private Const Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
    Private Const Numbers As String = "0123456789"

    Private ReadOnly form As MainForm

    Public Sub New()
        ' Builds the application object directly, without running it, so no message loop starts
        ' and the test stays in control of the form.
        Dim app As New Wireless_Security_Key_Generator.My.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and the MainForm property are non-public, so reflection reaches them.
        ' The property is read only after this call has created the form.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        form = CType(app.GetType().GetProperty("MainForm", flags).GetValue(app), MainForm)
        ' Showing the form runs its Load handlers, and the Visible check in StartShowsWepRandom
        ' depends on this.
        form.Show()
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets a fresh form and closes it
    ''' here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Shared Function InFront(ByVal ctrl As Control) As Boolean
        ' A control counts as in front when it is first in its parent's z-order, or when no
        ' sibling ahead of it overlaps its bounds. For example, at index 2 it still counts if
        ' siblings 0 and 1 do not intersect it.
        Return ctrl.Parent.Controls.GetChildIndex(ctrl) = 0 OrElse
            ctrl.Parent.Controls.Cast(Of Control)().TakeWhile(Function(c) c IsNot ctrl).All(Function(c) Not c.Bounds.IntersectsWith(ctrl.Bounds))
    End Function

    Private Shared Sub AssertDrawnFrom(ByVal charSet As String, ByVal key As String)
        ' An empty key passes, because All is true on no characters. The key itself is the failure
        ' message.
        Assert.True(key.All(Function(c) charSet.Contains(c)), key)
    End Sub

    <Fact>
    Public Sub StartShowsWepRandom()
        Assert.True(form.Visible)
        Assert.Equal("Wireless Security Key Generator", form.Text)
        Assert.Equal("WEP", form.btnMethod.Text)
        Assert.Equal("Type - Random", form.btnType.Text)
        Assert.True(InFront(form.WepCtrl))
        Assert.True(InFront(form.WepCtrl.gbRandom))
    End Sub

    <Fact>
    Public Sub ChooseSecurityFrontsGeneratorAndFallsBackToRandom()
        ' Each round starts from the Custom type, which shows that picking a security method
        ' resets the type to Random.
        ChooseSecurityFromCustom(form.WPAToolStripMenuItem, "WPA", form.WpaCtrl, form.WpaCtrl.gbRandom)
        ChooseSecurityFromCustom(form.WEPToolStripMenuItem, "WEP", form.WepCtrl, form.WepCtrl.gbRandom)
    End Sub

    Private Sub ChooseSecurityFromCustom(ByVal item As ToolStripMenuItem, ByVal name As String, ByVal generator As Control, ByVal randomGroup As Control)
        form.CustomToolStripMenuItem.PerformClick()
        item.PerformClick()
        Assert.Equal(name, form.btnMethod.Text)
        Assert.Equal("Type - Random", form.btnType.Text)
        Assert.True(InFront(generator))
        Assert.True(InFront(randomGroup))
    End Sub

    <Fact>
    Public Sub ChooseTypeFrontsGroupOfCurrentGeneratorOnly()
        form.CustomToolStripMenuItem.PerformClick()
        Assert.Equal("Type - Custom", form.btnType.Text)
        ' Choosing Custom moves the custom group forward only in the generator being shown, here
        ' WEP.
        Assert.True(InFront(form.WepCtrl.gbCustom))
        ' WPA's random group stays in front, so its type is untouched.
        Assert.True(InFront(form.WpaCtrl.gbRandom))

        form.WPAToolStripMenuItem.PerformClick()
        form.CustomToolStripMenuItem.PerformClick()
        Assert.True(InFront(form.WpaCtrl.gbCustom))
        form.RandomToolStripMenuItem.PerformClick()
        Assert.Equal("Type - Random", form.btnType.Text)
        Assert.True(InFront(form.WpaCtrl.gbRandom))
        ' Going back to Random on WPA leaves WEP's earlier custom choice in place.
        Assert.True(InFront(form.WepCtrl.gbCustom))
    End Sub

    <Fact>
    Public Sub WepRandomKeyHasLengthOfTypeAndItsHex()
        Dim wep = form.WepCtrl
        ' Each pair holds a combo index and the expected ASCII length, e.g. index 3 expects 29
        ' characters.
        For Each pair In {Tuple.Create(0, 5), Tuple.Create(1, 13), Tuple.Create(2, 16), Tuple.Create(3, 29)}
            wep.cbSecurityType.SelectedIndex = pair.Item1
            wep.btnGenerateRandomWEP.PerformClick()
            Assert.Equal(pair.Item2, wep.txtAscii.TextLength)
            AssertDrawnFrom(AllowedChars, wep.txtAscii.Text)
            ' The hex box must hold each character's code as two lower-case hex digits, joined
            ' without separators. For example, "A" (65) gives "41".
            Assert.Equal(String.Concat(wep.txtAscii.Text.Select(Function(c) AscW(c).ToString("x2"))), wep.txtHex.Text)
        Next
    End Sub

    <Fact>
    Public Sub WepCustomKeyIsPhraseAndItsBytes()
        Dim wep = form.WepCtrl
        wep.txtPhrase.Text = "abcd"
        ' Four characters are too few, so generating stays disabled, but the length and bit labels
        ' still update.
        Assert.False(wep.btnGenerateWEPCustom.Enabled)
        Assert.Equal("4", wep.lblWEPCustomLength.Text)
        Assert.Equal("56-bit", wep.lblSecurityType.Text)

        wep.txtPhrase.Text = "Hello"
        Assert.True(wep.btnGenerateWEPCustom.Enabled)
        Assert.Equal("5", wep.lblWEPCustomLength.Text)
        Assert.Equal("64-bit", wep.lblSecurityType.Text)
        wep.btnGenerateWEPCustom.PerformClick()
        Assert.Equal("Hello", wep.txtAscii.Text)
        ' Each letter of "Hello" becomes one byte in hex: 48 65 6c 6c 6f.
        Assert.Equal("48656c6c6f", wep.txtHex.Text)

        wep.txtPhrase.Text = ""
        Assert.False(wep.btnGenerateWEPCustom.Enabled)
        Assert.Equal("0-bit", wep.lblSecurityType.Text)
    End Sub

    <Fact>
    Public Sub WepCopyPutsBoxOnClipboardAndSkipsEmptyBox()
        Dim wep = form.WepCtrl
        ' A marker on the clipboard shows that copying from an empty box leaves the clipboard
        ' untouched.
        Clipboard.SetText("before")
        wep.btnCopyAscii.PerformClick()
        wep.btnCopyHex.PerformClick()
        Assert.Equal("before", Clipboard.GetText())

        wep.btnGenerateRandomWEP.PerformClick()
        wep.btnCopyAscii.PerformClick()
        Assert.Equal(wep.txtAscii.Text, Clipboard.GetText())
        wep.btnCopyHex.PerformClick()
        Assert.Equal(wep.txtHex.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub WpaRandomKeyHasLengthOfType()
        Dim wpa = form.WpaCtrl
        For Each pair In {Tuple.Create(0, 8), Tuple.Create(1, 20), Tuple.Create(2, 63)}
            wpa.cbSecurityType.SelectedIndex = pair.Item1
            wpa.btnGenerateRandom.PerformClick()
            Assert.Equal(pair.Item2, wpa.txtSecurityCode.TextLength)
            AssertDrawnFrom(AllowedChars, wpa.txtSecurityCode.Text)
        Next
    End Sub

    <Fact>
    Public Sub WpaCustomKeyDrawsFromChosenSets()
        Dim wpa = form.WpaCtrl
        wpa.numLength.Value = 40
        ' The label shows 8 bits per character, so 40 characters give 320-bit.
        Assert.Equal("320-bit", wpa.lblSecurityType.Text)
        wpa.btnGenerate.PerformClick()
        ' With the default character set at index 0 the custom panel stays hidden. Index 1 shows
        ' the letter and number checkboxes.
        Assert.False(wpa.panelCustom.Visible)
        Assert.Equal(40, wpa.txtSecurityCode.TextLength)
        AssertDrawnFrom(AllowedChars, wpa.txtSecurityCode.Text)

        wpa.combChars.SelectedIndex = 1
        Assert.True(wpa.panelCustom.Visible)
        wpa.btnGenerate.PerformClick()
        Assert.Equal(40, wpa.txtSecurityCode.TextLength)
        AssertDrawnFrom(Letters, wpa.txtSecurityCode.Text)

        wpa.cbLetters.Checked = False
        wpa.cbNumbers.Checked = True
        wpa.btnGenerate.PerformClick()
        AssertDrawnFrom(Numbers, wpa.txtSecurityCode.Text)

        wpa.cbLetters.Checked = True
        wpa.btnGenerate.PerformClick()
        Assert.Equal(40, wpa.txtSecurityCode.TextLength)
        AssertDrawnFrom(Letters & Numbers, wpa.txtSecurityCode.Text)

        Dim before = wpa.txtSecurityCode.Text
        wpa.cbLetters.Checked = False
        wpa.cbNumbers.Checked = False
        wpa.btnGenerate.PerformClick()
        ' With no set checked, Generate keeps the previous key instead of clearing it.
        Assert.Equal(before, wpa.txtSecurityCode.Text)
        ' The generator returns Nothing when every character set is off.
        Assert.Null(New WPA().GenerateManualCustom(40, 2, False, False, False))
    End Sub

    <Fact>
    Public Sub WpaCopyPutsKeyOnClipboardAndSkipsEmptyBox()
        Dim wpa = form.WpaCtrl
        Clipboard.SetText("before")
        wpa.btnClipboard.PerformClick()
        Assert.Equal("before", Clipboard.GetText())

        wpa.btnGenerateRandom.PerformClick()
        wpa.btnClipboard.PerformClick()
        Assert.Equal(wpa.txtSecurityCode.Text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionModallyUntilOk()
        ' This is the default instance from My.Forms, the same object that btnAbout opens.
        Dim info = Wireless_Security_Key_Generator.My.MyProject.Forms.InfoForm
        Dim seen As String = Nothing
        ' The dialog blocks until it closes, so the Shown handler records its state and clicks OK
        ' from inside. Without that click the test would hang.
        AddHandler info.Shown, Sub()
                                   seen = info.Modal & "|" & info.lblTitle.Text & "|" & info.lblVersion.Text
                                   info.btnOK.PerformClick()
                               End Sub
        form.btnAbout.PerformClick()
        ' Modal reads True only while the form is shown as a dialog.
        Assert.Equal("True|Wireless Security Key Generator|Version 1.0.0.0", seen)
        Assert.False(info.Visible)
        ' The logo image is still assigned after the dialog has closed.
        Assert.NotNull(info.picLogo.Image)
    End Sub
End Class
