''' <summary>
''' Lets the user pick an interface language and, on each pick, validates a four-part serial against
''' the pricelist code before the save step is unlocked. Load fills the pricelist, serial and user
''' fields from My.Settings and hides the save button. Each flag button writes LANGUAGE and
''' FIRSTSTART, shows its flag image, then calls checkserial. A passing check locks the fields,
''' writes them back to settings, saves, and reveals BTN_SAVE. Clicking BTN_SAVE stores the user
''' name and restarts the application.
''' </summary>
Public Class FRM_LANG_CHOOSER

    ''' <summary>
    ''' Rounds up to the next whole number by negating, flooring with Int and negating back: 2.1
    ''' gives -Int(-2.1) = 3, -2.1 gives -2, and whole values come back unchanged. CInt throws
    ''' OverflowException once the result leaves the Integer range.
    ''' </summary>
    Private Function Aufrunden(ByVal zahl As Double)
        Return CInt(-Int(-zahl))
    End Function
    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Every flag handler runs the same sequence: store the language code, clear the first-start
    ''' flag, show the flag image, then rerun the serial check. The handler itself never calls
    ''' My.Settings.Save; that happens only in checkserial's success branch or in BTN_SAVE.
    ''' </summary>
    Private Sub BTN_DE_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_DE.Click

        My.Settings.LANGUAGE = "DE"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.DE
        langselection.SizeMode = PictureBoxSizeMode.Zoom
        checkserial()
    End Sub

    Private Sub BTN_EN_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTN_EN.Click
        My.Settings.LANGUAGE = "EN"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.EN
        langselection.SizeMode = PictureBoxSizeMode.Zoom
        checkserial()
    End Sub

    Private Sub FRM_LANG_CHOOSER_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.Text = Me.Text & " " & check_version()
        ' Stays hidden until checkserial reaches its success branch.
        BTN_SAVE.Hide()
        ' Uppercased because checkserial compares PRICELIST.Text case-sensitively against
        ' uppercase codes.
        PRICELIST.Text = My.Settings.KUNDE.ToUpper
        SER1.Text = My.Settings.SER1.ToLower
        SER2.Text = My.Settings.SER2.ToLower
        SER3.Text = My.Settings.SER3.ToLower
        SER4.Text = My.Settings.SER4.ToLower
        USERNAME.Text = My.Settings.BEARBEITER


        ' The icon is chosen from the lowercased customer code; any other code keeps the form's
        ' default icon.
        If My.Settings.KUNDE.ToLower = "de_pum" Then
            Me.Icon = My.Resources.Fireball
        End If
        If My.Settings.KUNDE.ToLower = "de_gc" Then
            Me.Icon = My.Resources.cosmo
        End If

    End Sub

    Private Sub BTN_HU_Click(sender As Object, e As EventArgs) Handles BTN_HU.Click
        My.Settings.LANGUAGE = "HU"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.HU
        langselection.SizeMode = PictureBoxSizeMode.Zoom
        checkserial()
    End Sub

    Private Sub BTN_IT_Click(sender As Object, e As EventArgs) Handles BTN_IT.Click
        My.Settings.LANGUAGE = "IT"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.IT
        langselection.SizeMode = PictureBoxSizeMode.Zoom

        checkserial()
    End Sub

    Private Sub BTN_SL_Click(sender As Object, e As EventArgs) Handles BTN_SL.Click
        My.Settings.LANGUAGE = "SL"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.SL
        langselection.SizeMode = PictureBoxSizeMode.Zoom
        checkserial()
    End Sub

    Private Function checkserial()

        ' Val reads only the leading numeric part of SER1 and yields 0 for empty or non-numeric
        ' text. The value is squared, scaled and rounded up, so a very long number can overflow
        ' CInt inside Aufrunden.
        Dim SER1_calc = Aufrunden(((Val(SER1.Text)) ^ 2 * 5 - 8) / 10 ^ 12)
        ' SER2 contributes characters 3–4 times the square of character 8, minus 100. For
        ' "ab12cde3" that is 12 * 3^2 - 100 = 8. Mid returns an empty string past the end of the
        ' text, which Val turns into 0.
        Dim SER2_calc = Val(Mid(SER2.Text, 3, 2))
        SER2_calc = SER2_calc * Val(Mid(SER2.Text, 8, 1)) ^ 2
        SER2_calc = SER2_calc - 100

        ' SER3 and SER4 are compared as raw substrings, not numbers: characters 7–8 of SER3, and
        ' character 2 followed by characters 6–7 of SER4.
        Dim SER3_calc = Mid(SER3.Text, 7, 2)
        Dim SER4_calc = Mid(SER4.Text, 2, 1) & Mid(SER4.Text, 6, 2)

        ' Each pricelist block checks the four parts in turn and jumps to Falsch on the first
        ' mismatch. Because two <> tests are joined with And, a part passes if it equals either
        ' listed value, and each part is judged on its own.
        If PRICELIST.Text = "DE_GC" Then
            If SER1_calc.ToString.ToLower <> "12429" And SER1_calc.ToString.ToLower <> "49380" Then
                GoTo Falsch
            End If
            If SER2_calc.ToString.ToLower <> "3869" And SER2_calc.ToString.ToLower <> "791" Then GoTo Falsch
            If SER3_calc.ToString.ToLower <> "fz" And SER3_calc.ToString.ToLower <> "9z" Then GoTo Falsch
            If SER4_calc.ToString.ToLower <> "858" And SER4_calc.ToString.ToLower <> "8c8" Then GoTo Falsch

            GoTo richtig
        End If

        If PRICELIST.Text = "DE_PUM" Then
            If SER1_calc.ToString.ToLower <> "12213" And SER1_calc.ToString.ToLower <> "49380" Then
                GoTo Falsch
            End If
            If SER2_calc.ToString.ToLower <> "96" And SER2_calc.ToString.ToLower <> "791" Then GoTo Falsch
            If SER3_calc.ToString.ToLower <> "e8" And SER3_calc.ToString.ToLower <> "9z" Then GoTo Falsch
            If SER4_calc.ToString.ToLower <> "5f8" And SER4_calc.ToString.ToLower <> "8c8" Then GoTo Falsch
            GoTo richtig
        End If

        If PRICELIST.Text = "AT_AT" Then
            If SER1_calc.ToString.ToLower <> "9412" Then GoTo Falsch
            If SER2_calc.ToString.ToLower <> "287" Then GoTo Falsch
            If SER3_calc.ToString.ToLower <> "at" Then GoTo Falsch
            If SER4_calc.ToString.ToLower <> "5wz" Then GoTo Falsch
            GoTo richtig
        End If

        If PRICELIST.Text = "CZ_GC" Then
            If SER1_calc.ToString.ToLower <> "8838" Then GoTo Falsch
            If SER2_calc.ToString.ToLower <> "1958" Then GoTo Falsch
            If SER3_calc.ToString.ToLower <> "ma" Then GoTo Falsch
            If SER4_calc.ToString.ToLower <> "85w" Then GoTo Falsch
            GoTo richtig
        End If

        ' Reached only when PRICELIST matches none of the four codes, including text that differs
        ' from a code only in case.
        MsgBox("Check Pricelist", MsgBoxStyle.Information, "Pricelist")
        PRICELIST.BackColor = Drawing.Color.Red
        PRICELIST.Focus()
        GoTo Ende

' Marks every serial field red but the pricelist green, because reaching this label means the
' pricelist code was recognised.
Falsch:
        MsgBox("Check Serial!", MsgBoxStyle.Critical, "SERIAL")
        SER1.BackColor = Drawing.Color.Red
        SER2.BackColor = Drawing.Color.Red
        SER3.BackColor = Drawing.Color.Red
        SER4.BackColor = Drawing.Color.Red
        PRICELIST.BackColor = Drawing.Color.Green

        SER1.Focus()
        GoTo Ende

' Disables the accepted fields so they can no longer be edited, copies them and the pricelist into
' settings, and saves before showing BTN_SAVE.
richtig:
        SER1.BackColor = Drawing.Color.Green
        SER1.Enabled = False
        My.Settings.SER1 = SER1.Text
        SER2.BackColor = Drawing.Color.Green
        SER2.Enabled = False
        My.Settings.SER2 = SER2.Text
        SER3.BackColor = Drawing.Color.Green
        SER3.Enabled = False
        My.Settings.SER3 = SER3.Text
        SER4.BackColor = Drawing.Color.Green
        SER4.Enabled = False
        PRICELIST.Enabled = False
        My.Settings.SER4 = SER4.Text
        PRICELIST.BackColor = Drawing.Color.Green
        My.Settings.KUNDE = PRICELIST.Text
        My.Settings.SERIALOK = "TRUE"
        My.Settings.FIRSTSTART = "FALSE"

        My.Settings.Save()
        BTN_SAVE.Show()

Ende:
    End Function

    ''' <summary>
    ''' Sets the flags again, stores the typed user name and marks EINGABE_BEARBEITER, then saves
    ''' before Application.Restart starts a new instance.
    ''' </summary>
    Private Sub BTN_SAVE_Click(sender As Object, e As EventArgs) Handles BTN_SAVE.Click
        MsgBox("Software will restart now...", MsgBoxStyle.Information, "Restart")
        My.Settings.SERIALOK = "TRUE"
        My.Settings.FIRSTSTART = "FALSE"
        My.Settings.EINGABE_BEARBEITER = "TRUE"
        My.Settings.BEARBEITER = USERNAME.Text
        My.Settings.Save()
        Application.Restart()

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://www.heating-vendor.example")
    End Sub

    ''' <summary>
    ''' Sets the German language code while showing the AT flag image.
    ''' </summary>
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        My.Settings.LANGUAGE = "DE"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.AT
        langselection.SizeMode = PictureBoxSizeMode.Zoom
        checkserial()
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        FRM_Browser.Show()
    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        My.Settings.LANGUAGE = "CZ"
        My.Settings.FIRSTSTART = "FALSE"
        langselection.Image = My.Resources.CZ
        langselection.SizeMode = PictureBoxSizeMode.Zoom

        checkserial()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub
End Class
