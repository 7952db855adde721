'Drives the main window's tabs and menus, shown on the test's own thread.
Public Class RGB2HexTests
    Implements IDisposable

    ''' <summary>
    ''' A new instance per test means a fresh form each time; showing it creates its controls, so
    ''' focus and ActiveControl work.
    ''' </summary>
    Private ReadOnly frm As New RGB2Hex

    Public Sub New()
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Copied to an array first, because disposing a form removes it from OpenForms during the
        ' loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToArray()
            f.Dispose()
        Next
    End Sub

    Private Shared Sub PressEnter(box As TextBox)
        ' OnKeyDown is protected, so reflection calls it with Enter to run the box's KeyDown
        ' handling without a real keystroke.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    <Fact>
    Public Sub RGBConvertGivesHexAndPaintsSwatch()
        frm.txtRed.Text = "255"
        frm.txtGreen.Text = "8"
        frm.txtBlue.Text = "0"
        ' Each channel becomes two hex digits, zero-padded: 255 gives FF, 8 gives 08, 0 gives 00.
        frm.btnConvert.PerformClick()
        Assert.Equal("#FF0800", frm.txtHex.Text)
        Assert.Equal(Drawing.Color.FromArgb(255, 8, 0), frm.pnlProof.BackColor)

        frm.txtRed.Text = "300"
        frm.txtBlue.Text = ""
        ' 300 is out of range and the empty Blue also fails; the message names the failing
        ' channels in order, with a leading space, and leaves the last hex in place.
        frm.btnConvert.PerformClick()
        Assert.Equal(" Red, Blue values must be between 0 and 255", frm.stbStatus.Text)
        Assert.Equal("#FF0800", frm.txtHex.Text)

        frm.txtRed.Text = "ab"
        ' A partly numeric value such as "1x" counts as invalid too.
        frm.txtGreen.Text = "1x"
        frm.txtBlue.Text = "x"
        frm.btnConvert.PerformClick()
        Assert.Equal(" Red, Green, Blue values must be between 0 and 255", frm.stbStatus.Text)
    End Sub

    <Fact>
    Public Sub EnterMovesToFirstEmptyBoxThenConverts()
        frm.txtRed.Text = "10"
        ' Enter moves focus to the first empty box in Red, Green, Blue order, not to the next box.
        PressEnter(frm.txtBlue)
        Assert.Same(frm.txtGreen, frm.ActiveControl)

        frm.txtGreen.Text = "20"
        frm.txtBlue.Text = "30"
        ' With all three filled, Enter converts: 10, 20 and 30 give 0A, 14, 1E.
        PressEnter(frm.txtGreen)
        Assert.Equal("#0A141E", frm.txtHex.Text)
    End Sub

    <Fact>
    Public Sub HexConvertGivesRGBAndPaintsSwatch()
        frm.tbcConverters.SelectedTab = frm.tbpHex2RGB
        ' C8 is 200, 0A is 10, 0F is 15.
        frm.txtHex2.Text = "#C80A0F"
        frm.btnConvert2.PerformClick()
        Assert.Equal({"200", "10", "15"}, {frm.txtRed2.Text, frm.txtGreen2.Text, frm.txtBlue2.Text})
        Assert.Equal(Drawing.Color.FromArgb(200, 10, 15), frm.pnlProof2.BackColor)

        ' Also accepted without # and in mixed case: 0a, 0B and 0c give 10, 11, 12.
        frm.txtHex2.Text = "0a0B0c"
        PressEnter(frm.txtHex2)
        Assert.Equal({"10", "11", "12"}, {frm.txtRed2.Text, frm.txtGreen2.Text, frm.txtBlue2.Text})
    End Sub

    <Theory>
    <InlineData("#12", "May enter a # symbol with 6 character hex value")>
    <InlineData("#12345", "May enter a # symbol with 6 character hex value")>
    <InlineData("1234567", "Must enter a # symbol first, then hex value only")>
    <InlineData("12GG00", "Valid hex characters range from 0-9, A-F")>
    Public Sub HexConvertRefusesBadCodes(code As String, message As String)
        frm.tbcConverters.SelectedTab = frm.tbpHex2RGB
        frm.txtHex2.Text = code
        frm.btnConvert2.PerformClick()
        Assert.Equal(message, frm.stbStatus.Text)
        ' A refused code leaves the swatch at the default Control colour.
        Assert.Equal(SystemColors.Control, frm.pnlProof2.BackColor)
    End Sub

    <Fact>
    Public Sub ClearEmptiesBothTabs()
        Dim boxes = {frm.txtRed, frm.txtGreen, frm.txtBlue, frm.txtHex, frm.txtRed2, frm.txtGreen2, frm.txtBlue2, frm.txtHex2}
        ' Every box, both swatches and the status bar are set first, so each reset can be seen.
        For Each box In boxes
            box.Text = "1"
        Next
        frm.pnlProof.BackColor = Color.Red
        frm.pnlProof2.BackColor = Color.Red
        frm.stbStatus.Text = "status"

        frm.MenuItem3.PerformClick()
        Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
        Assert.Equal("", frm.stbStatus.Text)
        Assert.Equal(SystemColors.Control, frm.pnlProof.BackColor)
        Assert.Equal(SystemColors.Control, frm.pnlProof2.BackColor)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndOKCloses()
        Dim title As String = Nothing
        ' The posted delegate runs only when a message loop pumps, here the About dialog's loop
        ' while the menu click is still running; pressing OK lets that click return.
        frm.BeginInvoke(Sub()
                            Dim dialog = Application.OpenForms.OfType(Of About)().Single()
                            title = dialog.lblApplicationTitle.Text
                            dialog.btnOK.PerformClick()
                        End Sub)
        frm.MenuItem5.PerformClick()
        Assert.Equal("RGB Hex Calculator", title)
        ' After OK, no About form stays open.
        Assert.Empty(Application.OpenForms.OfType(Of About)())
    End Sub

End Class
