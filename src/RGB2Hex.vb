Partial Public Class RGB2Hex

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Click the 'Exit' menu option.  Dispose of the RGB2Hex form and effectively close down the application.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Disposing the form closes it from the Exit menu item.
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Click the 'Clear' menu option.  Clear all value and label boxes on both tabs of the form.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        'Clear all value boxes on both tabs of the form
        txtRed.Clear()
        txtGreen.Clear()
        txtBlue.Clear()
        txtHex.Clear()
        txtRed2.Clear()
        txtGreen2.Clear()
        txtBlue2.Clear()
        txtHex2.Clear()
        'Clear the status bar line
        stbStatus.Text = ""
        ' This resets both swatches to the same colour the designer gives them at start, so they
        ' look blank again.
        pnlProof.BackColor = System.Drawing.SystemColors.Control
        pnlProof2.BackColor = System.Drawing.SystemColors.Control
    End Sub

    ''' <summary>
    ''' Key press on the Red RGB textbox.
    ''' If the RETURN key is pressed, set focus to the first empty RGB textbox, or perform the conversion when all are filled.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub txtRed_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRed.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter in any of the three RGB boxes comes here. Focus always goes to the first empty
            ' box in Red, Green, Blue order, whichever box had focus.
            If txtRed.Text = "" Then
                'If the Red textbox is empty, go to the Red textbox
                Me.ActiveControl = txtRed
            ElseIf txtGreen.Text = "" Then
                'If the Green textbox is empty, go to the Green textbox
                Me.ActiveControl = txtGreen
            ElseIf txtBlue.Text = "" Then
                'If the Blue textbox is empty, go to the Blue textbox
                Me.ActiveControl = txtBlue
            Else
                'All 3 text boxes are full, user presses RETURN, perform the conversion
                btnConvert_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Key press on the Green RGB textbox.
    ''' If the RETURN key is pressed on the Green textbox, follow the txtRed_KeyDown subroutine.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub txtGreen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtGreen.KeyDown
        ' The Green key event is passed through unchanged. The conversion ignores the sender.
        txtRed_KeyDown(sender, e)
    End Sub

    ''' <summary>
    ''' Key press on the Blue RGB textbox.
    ''' If the RETURN key is pressed on the Blue textbox, follow the txtRed_KeyDown subroutine.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub txtBlue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBlue.KeyDown
        ' The Blue key event is passed through unchanged. The conversion ignores the sender.
        txtRed_KeyDown(sender, e)
    End Sub


    ''' <summary>
    ''' Clicking the convert to Hex button.
    ''' Convert the RGB input values into a Hex value.
    ''' Code tests the inserted values to ensure they are within a correct range and non empty cells are provided.
    ''' Hex value is then calculated and displayed, as is a visual representation in the form of a panel
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub btnConvert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert.Click
        'Dimension the variables
        Dim intRedInt As Integer
        Dim intGreenInt As Integer
        Dim intBlueInt As Integer
        Dim strRedHex As String
        Dim strGreenHex As String
        Dim strBlueHex As String
        Dim strHexCodeComplete As String
        Dim strRedStatus As String = ""
        Dim strGreenStatus As String = ""
        Dim strBlueStatus As String = ""
        Dim strStatusMessage As String

        'Test if the RED textbox is empty - if so, don't try to convert it
        If txtRed.Text <> "" Then
            Try
                intRedInt = CInt(txtRed.Text)
                ' The boxes allow three characters, so entries such as 999 or -12 still reach this
                ' check and are refused here.
                If intRedInt < 0 Or intRedInt > 255 Then
                    strRedStatus = "Not OK"
                Else
                    strRedStatus = "OK"
                End If
            Catch ex As Exception
                strRedStatus = "Not OK"
            End Try
        Else
            strRedStatus = "Not OK"
        End If

        'Test if the GREEN textbox is empty - if so, don't try to convert it
        If txtGreen.Text <> "" Then
            Try
                intGreenInt = CInt(txtGreen.Text)
                If intGreenInt < 0 Or intGreenInt > 255 Then
                    strGreenStatus = "Not OK"
                Else
                    strGreenStatus = "OK"
                End If
            Catch ex As Exception
                strGreenStatus = "Not OK"
            End Try
        Else
            strGreenStatus = "Not OK"
        End If

        'Test if the BLUE textbox is empty - if so, don't try to convert it
        If txtBlue.Text <> "" Then
            Try
                intBlueInt = CInt(txtBlue.Text)
                If intBlueInt < 0 Or intBlueInt > 255 Then
                    strBlueStatus = "Not OK"
                Else
                    strBlueStatus = "OK"
                End If
            Catch ex As Exception
                strBlueStatus = "Not OK"
            End Try
        Else
            strBlueStatus = "Not OK"
            stbStatus.Text = "Please make sure that all 3 RGB boxes are filled in"
        End If

        strStatusMessage = ""
        If strRedStatus = "Not OK" Then
            strStatusMessage = " Red,"
        End If
        If strGreenStatus = "Not OK" Then
            strStatusMessage = strStatusMessage & " Green,"
        End If
        If strBlueStatus = "Not OK" Then
            strStatusMessage = strStatusMessage & " Blue,"
        End If
        If strStatusMessage <> "" Then
            ' This drops the trailing comma. For example, " Red, Blue," becomes " Red, Blue values
            ' must be between 0 and 255". Each failing colour is listed in Red, Green, Blue order.
            strStatusMessage = strStatusMessage.Substring(0, Len(strStatusMessage) - 1)
            stbStatus.Text = strStatusMessage & " values must be between 0 and 255"
        End If

        ' Conversion runs only when all three statuses are exactly "OK". Any other status leaves
        ' the previous hex code and swatch unchanged.
        If strRedStatus = "OK" And strGreenStatus = "OK" And strBlueStatus = "OK" Then
            stbStatus.Text = ""

            'Now all factors have been taken into account, convert the numbers to hex
            strRedHex = Hex(CInt(txtRed.Text))
            strGreenHex = Hex(CInt(txtGreen.Text))
            strBlueHex = Hex(CInt(txtBlue.Text))

            'Check if hex values on 2 or 1 digits, then add a leading 0
            If Len(strRedHex) = 1 Then
                ' The integer 0 joined with & becomes the text "0". This keeps every channel at
                ' two digits, so the code is always seven characters including the #.
                strRedHex = 0 & strRedHex
            End If
            If Len(strGreenHex) = 1 Then
                strGreenHex = 0 & strGreenHex
            End If
            If Len(strBlueHex) = 1 Then
                strBlueHex = 0 & strBlueHex
            End If
            'Put correct hex code format together
            strHexCodeComplete = "#" & strRedHex & strGreenHex & strBlueHex
            txtHex.Text = strHexCodeComplete

            'Code to set the color square
            pnlProof.BackColor = Color.FromArgb(CInt(txtRed.Text), CInt(txtGreen.Text), CInt(txtBlue.Text))
        Else
            'Do nothing on click
        End If
    End Sub

    ''' <summary>
    ''' Key press on the Hex2 textbox.
    ''' If the RETURN key is pressed on the Hex2 textbox, follow the btnConvert2_Click subroutine.
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub txtHex2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHex2.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Enter on an empty Hex2 box keeps focus there and converts nothing.
            If txtHex2.Text = "" Then
                'If user presses RETURN on Hex2 where no value inserted, go to the Hex2 textbox
                Me.ActiveControl = txtHex2
            Else
                'User presses RETURN on Hex2, perform the conversion
                btnConvert2_Click(sender, e)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking the convert to RGB button.
    ''' Convert the Hex input value into 3 RGB values (one for each of Red, Green and Blue).
    ''' Code tests the inserted value to ensure it is within a correct range and non empty cells are provided.
    ''' RGB value is then calculated and displayed, as is a visual representation in the form of a panel
    ''' </summary>
    ''' -----------------------------------------------------------------------------
    Private Sub btnConvert2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConvert2.Click
        'Dimension the variables
        Dim strHex2RGBStatus As String = "Not OK"
        Dim strHexCode As String = ""

        'Check if the number of characters inserted into the Hex2 textbox is shorter than a required 6 digit hex code
        If txtHex2.Text.Length < 6 Then
            stbStatus.Text = "May enter a # symbol with 6 character hex value"
            strHex2RGBStatus = "Not OK"
        End If

        'Check that if user inserts a # symbol at the start of the 6 digit hex code, that the # has to be at the start followed by the 6 digit hex code only
        If txtHex2.Text.Length = 7 Then
            ' A seven-character entry must be a # followed by six digits.
            If txtHex2.Text.Substring(0, 1) <> "#" Then
                stbStatus.Text = "Must enter a # symbol first, then hex value only"
                strHex2RGBStatus = "Not OK"
            Else
                strHex2RGBStatus = "OK"
            End If
        ElseIf txtHex2.Text.Length = 6 Then
            ' A six-character entry that starts with # holds only five digits, so it is refused.
            If txtHex2.Text.Substring(0, 1) = "#" Then
                stbStatus.Text = "May enter a # symbol with 6 character hex value"
                strHex2RGBStatus = "Not OK"
            Else
                strHex2RGBStatus = "OK"
            End If
        End If

        'Check that code has been inserted into the Hex2 textbox, for the code to determine how to convert Hex to RGB
        If txtHex2.Text <> "" Then
            ' The status bar is cleared before parsing, so after a failure the hex-character
            ' message is the only one shown.
            If strHex2RGBStatus = "OK" Then
                'Clear contents of the statusbar if all goes OK
                stbStatus.Text = ""
                'Code to determine 6 digit hex code with a #
                If txtHex2.Text.Length = 7 Then
                    ' This skips the leading # and keeps the six digits that follow.
                    strHexCode = txtHex2.Text.Substring(1, 6)
                Else
                    'Code to determine 6 digit hex code without a #
                    strHexCode = txtHex2.Text
                End If

                'Determine what 6 digit hex code has been inserted  into the Hex2 textbox, for the code to determine how to convert Hex to RGB
                'Take the first two characters of 6 digit hex code measuring the red value, and convert it to decimal value
                'Then take the middle two characters of 6 digit hex code measuring the green value, and convert it to decimal value
                'Then take the last two characters of 6 digit hex code measuring the blue value, and convert it to decimal value
                'Set the background color of the proof panel to match the hex code colour converted above into decimal values
                Try
                    ' The "&h" prefix makes CLng read each pair as a hex number, so "C8" gives
                    ' 200. A pair can only give 0 to 255, which keeps FromArgb in range. A non-hex
                    ' pair throws partway through. Boxes filled before it keep their new values,
                    ' and the swatch is not changed.
                    txtRed2.Text = CStr(CLng("&h" & strHexCode.Substring(0, 2)))
                    txtGreen2.Text = CStr(CLng("&h" & strHexCode.Substring(2, 2)))
                    txtBlue2.Text = CStr(CLng("&h" & strHexCode.Substring(4, 2)))

                    ' These boxes were just filled from two-digit hex pairs, so each CInt is in 0
                    ' to 255.
                    pnlProof2.BackColor = Color.FromArgb(CInt(txtRed2.Text), CInt(txtGreen2.Text), CInt(txtBlue2.Text))
                Catch ex As Exception
                    'Set the statusbar message if the 6 digit hex code is not within range 0-9 or A-F
                    stbStatus.Text = "Valid hex characters range from 0-9, A-F"
                End Try
            End If
        Else
            'Do nothing on click
        End If
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>Click the 'About' menu option.  Show the 'About' form.</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub MenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem5.Click
        About.ShowDialog()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>Load the form, set the form icon, show the splashscreen when the application is started</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub RGB2Hex_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main form stays invisible while the splash screen is up, and the timer tick reveals
        ' it.
        Me.Opacity = 0
        Me.Icon = My.Resources.RGB2Hex
        'Show the splashscreen while the RGB2Hex form loads
        SplashScreen.Show()
        'Set the timer to be on for 3 seconds .  3000 ms by default.
        'Change the .Interval property to suit requirements so splashscreen shows longer.
        tmrSplash.Interval = 3000
        'Start the splashscreen timer
        tmrSplash.Start()
    End Sub

    ''' -----------------------------------------------------------------------------
    ''' <summary>Splash screen timer tick.  Close the splash screen form, show the main form, then stop the timer.</summary>
    ''' -----------------------------------------------------------------------------
    Private Sub tmrSplash_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSplash.Tick
        ' The splash screen closes before the main form is shown, so the two never appear
        ' together.
        SplashScreen.Close()
        ' Opacity is a fraction where 1 is fully opaque, so this shows the form completely.
        Me.Opacity = 100
        ' Stopping the timer makes this tick run only once, so the splash screen is not closed a
        ' second time.
        tmrSplash.Stop()
    End Sub

End Class
