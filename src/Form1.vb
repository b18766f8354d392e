' A Windows Forms calculator that turns a target amount, a time frame and unit counts into
' per-period pay targets, item counts and work-hour figures, then fills an HTML template with the
' inputs and results to email it or save it as a PDF. Each input box's TextChanged handler reruns
' CalcValues, which rewrites every result box from the current texts, so the text boxes themselves
' hold all of the state. Enter and Leave handlers highlight the focused box, and KeyPress handlers
' pass typed characters through AcceptKeys to keep input numeric. SendMail and PrintReport both
' fill their template through SetValues, and the print menu first requires a name and an email.
Imports System.IO
Imports System.Net.Mail

Public Class Form1

    Private Declare Function ShellExecute Lib "shell32.dll" Alias _
    "ShellExecuteA" (ByVal hwnd As Long, ByVal lpOperation As String, _
     ByVal lpFile As String, ByVal lpParameters As String, _
     ByVal lpDirectory As String, ByVal nShowCmd As Long) As Long

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Recomputes every result box top to bottom from the input boxes. Each later line reads the
    ''' rounded text an earlier line wrote, so the order of the lines is required and rounding
    ''' carries forward. Val turns empty or non-numeric text into 0, and dividing a Double by 0
    ''' gives an infinite or NaN value instead of an exception; that text then reads back as 0
    ''' wherever a later line uses it.
    ''' </summary>
    Private Sub CalcValues()
        ' Example: A2 120000 and B2 5 give B8 24000; C2 240 gives C8 100; D2 48 gives D8 500; E2
        ' 12 gives E8 2000; F2 8 gives F8 100 / 8 = 12.5.
        txtB8.Text = Math.Round(Val(txtA2.Text) / Val(txtB2.Text), 2)
        txtC8.Text = Math.Round(Val(txtB8.Text) / Val(txtC2.Text), 2)
        txtD8.Text = Math.Round(Val(txtB8.Text) / Val(txtD2.Text), 2)
        txtE8.Text = Math.Round(Val(txtB8.Text) / Val(txtE2.Text), 2)
        txtF8.Text = Math.Round(Val(txtC8.Text) / Val(txtF2.Text), 2)

        ' D17 is C17 percent of B17, and E17 is what is left of B17 after it: B17 500 and C17 20
        ' give D17 100 and E17 400.
        txtD17.Text = Math.Round(((Val(txtB17.Text) * Val(txtC17.Text)) / 100), 2)
        txtE17.Text = Math.Round(Val(txtB17.Text) - Val(txtD17.Text), 2)

        ' B13 takes E17 as a number, so every item count below is measured against the value left
        ' after commission.
        txtB13.Text = Val(txtE17.Text)
        ' Continuing the example with B13 400: C13 = 100 / 400 = 0.25, D13 = 12.5 / 400 = 0.03125
        ' rounded to 0.03, and H13 = 120000 / 400 = 300.
        txtC13.Text = Math.Round((Val(txtC8.Text) / Val(txtB13.Text)), 2)
        txtD13.Text = Math.Round((Val(txtF8.Text) / Val(txtB13.Text)), 2)
        ' These three lines scale up by multiplying each previous result: with H2 5, G2 4 and E2
        ' 12, E13 = 1.25, F13 = 5 and G13 = 60.
        txtE13.Text = Math.Round((Val(txtC13.Text) * Val(txtH2.Text)), 2)
        txtF13.Text = Math.Round((Val(txtE13.Text) * Val(txtG2.Text)), 2)
        txtG13.Text = Math.Round((Val(txtF13.Text) * Val(txtE2.Text)), 2)
        txtH13.Text = Math.Round(Val(txtA2.Text) / Val(txtB13.Text), 2)

        ' With C24 8 and D24 5, E24 = 40 and, with G2 4, F24 = 160; E27 multiplies F24 by 12 to
        ' give 1920, D27 = 5 × 48 = 240, and F27 = 100 / 8 = 12.5.
        txtE24.Text = Math.Round(Val(txtC24.Text) * Val(txtD24.Text), 2)
        txtF24.Text = Math.Round(Val(txtE24.Text) * Val(txtG2.Text), 2)

        txtD27.Text = Math.Round(Val(txtD24.Text) * Val(txtD2.Text), 2)
        txtE27.Text = Math.Round(Val(txtF24.Text) * 12, 2)
        txtF27.Text = Math.Round(Val(txtC8.Text) / Val(txtC24.Text), 2)

    End Sub
    ''' <summary>
    ''' Returns the box to white after the highlight set by its Enter handler; the other Leave
    ''' handlers follow the same pattern.
    ''' </summary>
    Private Sub txtA2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA2.Leave
        txtA2.BackColor = Color.White
    End Sub
    ''' <summary>
    ''' Typing into any input box recomputes all results right away, so the result boxes stay in
    ''' step with the inputs after every keystroke.
    ''' </summary>
    Private Sub txtA2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtA2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtB2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtC2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtC3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC3.TextChanged
        CalcValues()
    End Sub
    Private Sub txtD2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtE2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtE2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtF2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtF2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtG2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtG2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtH2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtH2.TextChanged
        CalcValues()
    End Sub
    Private Sub txtB17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtB17.TextChanged
        CalcValues()
    End Sub
    Private Sub txtC17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC17.TextChanged
        ' Caps the percentage at 100. Writing Text raises TextChanged again, so CalcValues runs
        ' twice; the second pass reads 100 and does not clamp again.
        If Val(txtC17.Text) > 100 Then
            txtC17.Text = 100
        End If
        CalcValues()
    End Sub
    Private Sub txtC24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtC24.TextChanged
        CalcValues()
    End Sub
    Private Sub txtD24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtD24.TextChanged
        CalcValues()
    End Sub
    Private Sub btnPersonalInformation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPersonalInformation.Click
        ' ShowDialog opens the form modally, so this form waits until it is closed.
        frmPersonalInfo.ShowDialog()
    End Sub
    ''' <summary>
    ''' Highlights the box on focus and selects its text, so the next keystroke replaces the whole
    ''' old value.
    ''' </summary>
    Private Sub txtA2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtA2.Enter
        txtA2.BackColor = Color.FromArgb(255, 255, 231)
        txtA2.SelectAll()
    End Sub
    Private Sub txtB2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2.Leave
        txtB2.BackColor = Color.White

    End Sub
    Private Sub txtC2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC2.Leave
        txtC2.BackColor = Color.White
        ' Clamps the value into 240–365 when the box loses focus: 400 becomes 365, and 100 or an
        ' empty box becomes 240. Writing Text raises TextChanged, so CalcValues runs again with
        ' the clamped value. The second check reads the text the first may have written, and 365
        ' is not below 240.
        If Val(txtC2.Text) > 365 Then
            txtC2.Text = 365
        End If
        If Val(txtC2.Text) < 240 Then
            txtC2.Text = 240
        End If

    End Sub
    Private Sub txtC3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC3.Leave
        txtC3.BackColor = Color.White
        ' Same 240–365 clamp as txtC2; this box feeds only the [WorkDaysinaYear2] placeholder in
        ' SetValues.
        If Val(txtC3.Text) > 365 Then
            txtC3.Text = 365
        End If
        If Val(txtC3.Text) < 240 Then
            txtC3.Text = 240
        End If
    End Sub
    Private Sub txtD2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD2.Leave
        txtD2.BackColor = Color.White

    End Sub
    Private Sub txtE2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtE2.Leave
        txtE2.BackColor = Color.White

    End Sub
    Private Sub txtF2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF2.Leave
        txtF2.BackColor = Color.White

    End Sub
    Private Sub txtG2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtG2.Leave
        txtG2.BackColor = Color.White

    End Sub
    Private Sub txtH2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH2.Leave
        txtH2.BackColor = Color.White

    End Sub
    Private Sub txtB17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB17.Leave
        txtB17.BackColor = Color.White

    End Sub
    Private Sub txtC17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC17.Leave
        txtC17.BackColor = Color.White
    End Sub
    Private Sub txtC24_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC24.Leave
        txtC24.BackColor = Color.White

    End Sub
    Private Sub txtD24_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD24.Leave
        txtD24.BackColor = Color.White

    End Sub
    Private Sub txtB2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB2.Enter
        txtB2.BackColor = Color.FromArgb(255, 255, 231)
        txtB2.SelectAll()
    End Sub
    Private Sub txtC2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC2.Enter
        txtC2.BackColor = Color.FromArgb(255, 255, 231)
        txtC2.SelectAll()
    End Sub
    Private Sub txtC3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC3.Enter
        txtC3.BackColor = Color.FromArgb(255, 255, 231)
        txtC3.SelectAll()
    End Sub
    Private Sub txtD2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD2.Enter
        txtD2.BackColor = Color.FromArgb(255, 255, 231)
        txtD2.SelectAll()
    End Sub
    Private Sub txtE2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtE2.Enter
        txtE2.BackColor = Color.FromArgb(255, 255, 231)
        txtE2.SelectAll()
    End Sub
    Private Sub txtF2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtF2.Enter
        txtF2.BackColor = Color.FromArgb(255, 255, 231)
        txtF2.SelectAll()
    End Sub
    Private Sub txtG2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtG2.Enter
        txtG2.BackColor = Color.FromArgb(255, 255, 231)
        txtG2.SelectAll()
    End Sub
    Private Sub txtH2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtH2.Enter
        txtH2.BackColor = Color.FromArgb(255, 255, 231)
        txtH2.SelectAll()
    End Sub
    Private Sub txtB17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtB17.Enter
        txtB17.BackColor = Color.FromArgb(255, 255, 231)
        txtB17.SelectAll()
    End Sub
    Private Sub txtC17_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC17.Enter
        txtC17.BackColor = Color.FromArgb(255, 255, 231)
        txtC17.SelectAll()
    End Sub
    Private Sub txtC24_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtC24.Enter
        txtC24.BackColor = Color.FromArgb(255, 255, 231)
        txtC24.SelectAll()
    End Sub
    Private Sub txtD24_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtD24.Enter
        txtD24.BackColor = Color.FromArgb(255, 255, 231)
        txtD24.SelectAll()
    End Sub
    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        SendMail()
    End Sub
    ''' <summary>
    ''' Sends the filled emailnew.html template from the executable's folder. Any failure, including
    ''' a missing template or an SMTP error, ends in a message box rather than an exception. The
    ''' account's password is read from the FUTURENOW_SMTP_PASSWORD environment variable.
    ''' </summary>
    Private Sub SendMail()
        Try

            Dim message As New MailMessage
            message.Subject = "FutureNow"

            Dim client As SmtpClient
            Dim sHTML As String = ""
            ' The template is read from the executable's folder as a whole; a missing file throws
            ' here and goes to the catch below.
            Dim reader As TextReader = New StreamReader(Application.StartupPath & "\emailnew.html")
            sHTML = reader.ReadToEnd
            reader.Close()
            ' SetValues puts the current box texts in place of the bracketed placeholders, so the
            ' mail shows whatever the boxes hold when the button is clicked.
            message.Body = SetValues(sHTML)
            message.IsBodyHtml = True
            message.From = New MailAddress("mailer@futurenow.example", "FutureNow")
            ' The sender, the recipient and the credentials below all use the same account.
            message.To.Add(New MailAddress("mailer@futurenow.example"))

            ' Port 587 with EnableSsl on means the client upgrades the connection with STARTTLS
            ' before it authenticates; Timeout is in milliseconds, so Send gives up after 50
            ' seconds.
            client = New SmtpClient()
            client.Host = "smtp.gmail.com"
            client.Port = 587
            client.EnableSsl = True
            client.Timeout = 50000
            client.Credentials = New System.Net.NetworkCredential("mailer@futurenow.example", Environment.GetEnvironmentVariable("FUTURENOW_SMTP_PASSWORD"))
            client.Send(message)
        Catch ex As Exception
            ' Any failure ends here, including the template read, so the box may show a file error
            ' under the smtp wording.
            System.Windows.Forms.MessageBox.Show("Email sending fail due to smtp error: " + ex.Message, "FutureNow")
        End Try


    End Sub
    ''' <summary>
    ''' Puts field texts in place of the bracketed placeholders in a template and returns the
    ''' result; SendMail and PrintReport both use it. String.Replace is case-sensitive and replaces
    ''' every occurrence, and a placeholder missing from the template leaves the text unchanged. The
    ''' closing bracket keeps names such as [Commission] and [Commission/Sale] from matching each
    ''' other, so the order of these calls does not matter among the placeholders.
    ''' </summary>
    Private Function SetValues(ByVal sHTML As String) As String
        sHTML = sHTML.Replace("[Name]", txtName.Text.Trim)
        sHTML = sHTML.Replace("[Adress]", txtAddress.Text.Trim)
        sHTML = sHTML.Replace("[Email]", txtemail.Text.Trim)
        sHTML = sHTML.Replace("[Phone]", txtphone.Text.Trim)

        ' From here on the values are input boxes and then CalcValues results, written as the
        ' trimmed text they show, including any rounding.
        sHTML = sHTML.Replace("[DreamPlanAmount]", txtA2.Text.Trim)
        sHTML = sHTML.Replace("[MonthsinaYear]", txtE2.Text.Trim)
        sHTML = sHTML.Replace("[TotalTimeFrame(years)]", txtB2.Text.Trim)
        sHTML = sHTML.Replace("[HoursinaDay]", txtF2.Text.Trim)
        sHTML = sHTML.Replace("[WorkDaysinaYear]", txtC2.Text.Trim)
        sHTML = sHTML.Replace("[WeeksinaMonth]", txtG2.Text.Trim)
        sHTML = sHTML.Replace("[WorkDaysinaYear2]", txtC3.Text.Trim)
        sHTML = sHTML.Replace("[DaysinaWeek]", txtH2.Text.Trim)
        sHTML = sHTML.Replace("[WeeksinaYear]", txtD2.Text.Trim)

        sHTML = sHTML.Replace("[DPAperyear]", txtB8.Text.Trim)
        sHTML = sHTML.Replace("[PayperMonth]", txtE8.Text.Trim)
        sHTML = sHTML.Replace("[PayperDay(365)]", txtC8.Text.Trim)
        sHTML = sHTML.Replace("[PayperHour(continuous)]", txtF8.Text.Trim)
        sHTML = sHTML.Replace("[PayperWeek]", txtD8.Text.Trim)

        sHTML = sHTML.Replace("[ProductValue]", txtB13.Text.Trim)
        sHTML = sHTML.Replace("[TargetItemsperMonth]", txtF13.Text.Trim)
        sHTML = sHTML.Replace("[TargetItemsperDay]", txtC13.Text.Trim)
        sHTML = sHTML.Replace("[TargetItemsperYear]", txtG13.Text.Trim)
        sHTML = sHTML.Replace("[TargetItemsperHour]", txtD13.Text.Trim)
        sHTML = sHTML.Replace("[TTLofItemstoReachDPA]", txtH13.Text.Trim)
        sHTML = sHTML.Replace("[TargetItemsperWeek]", txtE13.Text.Trim)

        sHTML = sHTML.Replace("[BaseProductValue]", txtB17.Text.Trim)
        sHTML = sHTML.Replace("[Commission/Sale]", txtD17.Text.Trim)
        sHTML = sHTML.Replace("[Commission]", txtC17.Text.Trim)
        sHTML = sHTML.Replace("[PVafterCommission]", txtE17.Text.Trim)

        sHTML = sHTML.Replace("[TargetWorkHours]", txtC24.Text.Trim)
        sHTML = sHTML.Replace("[TargetWorkHours/Week]", txtE24.Text.Trim)
        sHTML = sHTML.Replace("[TargetWorkDays/Week]", txtD24.Text.Trim)
        sHTML = sHTML.Replace("[TargetWorkHours/Month]", txtF24.Text.Trim)
        sHTML = sHTML.Replace("[TargetWorkDays/Year]", txtD27.Text.Trim)
        sHTML = sHTML.Replace("[ADJPay/HourWorked]", txtF27.Text.Trim)
        sHTML = sHTML.Replace("[TargetWorkHours/Year]", txtE27.Text.Trim)

        Return sHTML


    End Function
    ''' <summary>
    ''' The filter applies only to typed keys. Pasted text or text set in code reaches CalcValues
    ''' unfiltered, where Val reads any leading number.
    ''' </summary>
    Private Sub txtA2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtA2.KeyPress
        ' Asc gives the character's code, and AcceptKeys changes it to 0 in place when the
        ' character is to be refused.
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtA2.Text)

        If KeyAscii = 0 Then

            ' Handled = True stops the text box from inserting the refused character; every
            ' KeyPress handler below works the same way, differing only in the box whose text is
            ' checked.
            e.Handled = True

        End If
    End Sub
    ''' <summary>
    ''' Picks the filter AcceptKeys applies. AnyKey matches no branch there, so every key passes.
    ''' </summary>
    Enum KeyTypes
        AnyKey = 1
        Numeric = 2
        [Float] = 3
        Alphabetic = 4
        AlphaNumeric = 5
    End Enum
    ''' <summary>
    ''' Filters one typed character for the given KeyTypes by writing 0 into iKeyAscii when it is
    ''' refused; callers read that ByRef value back. sString is the box's text before the key is
    ''' added and is used only for the Float duplicate checks.
    ''' </summary>
    Sub AcceptKeys(ByRef iKeyAscii As Short, ByRef s As KeyTypes, Optional ByRef sString As String = "")


        ' Backspace matches this first branch, which does nothing, so it is let through in every
        ' mode; Enter (13) leaves at once, also unchanged.
        If iKeyAscii = 8 Then

            '    Not doing anything is Permitting the backspace anytime in anyplace

        ElseIf iKeyAscii = 13 Then

            '    Permitting Enter key anytime

            Exit Sub

        ElseIf s = KeyTypes.Numeric Then
            '    Accepting all ascii between 48 and 57 corresponding to digits 0 through 9, for detail check ascii table

            If iKeyAscii < Asc("0") Or iKeyAscii > Asc("9") Then iKeyAscii = 0

        ElseIf s = KeyTypes.Float Then

            '    Symbol "." have ascii of 46, "-" has ascii of 45

            If iKeyAscii >= Asc("0") And iKeyAscii <= Asc("9") Or iKeyAscii = 46 Or iKeyAscii = 45 Then

                '    Using the validation "." so that one is not be able to put more then one decimal

                If InStr(1, sString, ".", CompareMethod.Text) > 0 And iKeyAscii = 46 Then

                    ' A second "." is refused because the text already holds one, e.g. "3.5"
                    ' followed by "." is blocked while "35" followed by "." is not.
                    iKeyAscii = 0

                End If

                '    To check one is not able to add more then one "-" symbol

                If InStr(1, sString, "-", CompareMethod.Text) > 0 And iKeyAscii = 45 Then

                    ' Likewise a second "-" is refused. The position of the one "-" is not
                    ' checked, so "5-" can be typed, and Val then reads it as 5.
                    iKeyAscii = 0

                End If

            Else

                ' In Float mode anything besides digits, "." and "-" is refused, e.g. letters,
                ' spaces and commas.
                iKeyAscii = 0

            End If

        ElseIf s = KeyTypes.Alphabetic Then

            ' And binds tighter than Or in Visual Basic, so this reads as (A through Z) Or (a
            ' through z), only ASCII letters; the Float and AlphaNumeric tests group the same way.
            If iKeyAscii >= Asc("A") And iKeyAscii <= Asc("Z") Or iKeyAscii >= Asc("a") And iKeyAscii <= Asc("z") Then
            Else
                iKeyAscii = 0
            End If
        ElseIf s = KeyTypes.AlphaNumeric Then
            If iKeyAscii >= Asc("A") And iKeyAscii <= Asc("Z") Or iKeyAscii >= Asc("a") And iKeyAscii <= Asc("z") Or iKeyAscii >= Asc("0") And iKeyAscii <= Asc("9") Then
            Else
                iKeyAscii = 0
            End If

        End If


    End Sub
    Private Sub txtB2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtB2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtC2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtC2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtC3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC3.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtC3.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtD2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtD2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtD2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtE2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtE2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtE2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtF2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtF2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtF2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtG2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtG2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtG2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtH2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtH2.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtH2.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtB17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtB17.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtB17.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtC17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC17.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtC17.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtC24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtC24.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtC24.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub txtD24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtD24.KeyPress
        Dim KeyAscii As Short

        KeyAscii = CShort(Asc(e.KeyChar))

        Call AcceptKeys(KeyAscii, KeyTypes.Float, txtD24.Text)

        If KeyAscii = 0 Then

            e.Handled = True

        End If
    End Sub
    Private Sub btnPrintReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintReport.Click
    End Sub
    ''' <summary>
    ''' Asks for a file name, fills the pdf.txt template from the executable's folder through
    ''' SetValues, and writes it as an A4 PDF. Any error after the dialog, from the template read to
    ''' the PDF writing, is shown in a message box.
    ''' </summary>
    Private Sub PrintReport()
        SaveFileDialog1.Filter = "PDF Files (*.pdf)|*.pdf"
        Dim result As DialogResult = SaveFileDialog1.ShowDialog()
        Try
            ' A cancelled dialog or an empty file name means no file was chosen.
            If result <> DialogResult.OK OrElse SaveFileDialog1.FileName.Trim = "" Then
                Exit Sub
            End If

            Dim reader As New StreamReader(Application.StartupPath & "\pdf.txt")
            Dim htmlText As String = reader.ReadToEnd()
            reader.Close()

            ' Margins are in points, in the order left, right, top, bottom.
            Dim document As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 40.0F, 40.0F, 30.0F, 30.0F)
            ' Removing ".pdf" and adding it back gives exactly one extension: "report" and
            ' "report.pdf" both become "report.pdf". The match is case-sensitive, so "report.PDF"
            ' becomes "report.PDF.pdf". FileMode.Create overwrites an existing file.
            Using fs As New IO.FileStream(Me.SaveFileDialog1.FileName.Replace(".pdf", "") + ".pdf", IO.FileMode.Create)
                ' The writer must be attached to the document before Open so that the added
                ' elements are written to the stream.
                iTextSharp.text.pdf.PdfWriter.GetInstance(document, fs)

                Using stringReader As New StringReader(SetValues(htmlText))
                    ' HTMLWorker turns the filled HTML into iTextSharp elements; Nothing means no
                    ' style sheet is passed.
                    Dim parsedList As List(Of iTextSharp.text.IElement) = iTextSharp.text.html.simpleparser.HTMLWorker.ParseToList(stringReader, Nothing)
                    document.Open()
                    For Each element As iTextSharp.text.IElement In parsedList
                        document.Add(element)
                    Next
                    ' Close finishes the PDF and writes it out while the FileStream is still open,
                    ' before the Using blocks dispose it.
                    document.Close()
                End Using
            End Using

        Catch ex As Exception
            MessageBox.Show("PDF fail due to error: " + ex.Message, "FutureNow")
        End Try
    End Sub

    Private Sub CreatePDFReport(ByVal sPath As String)

        Dim Doc As New iTextSharp.text.Document(iTextSharp.text.PageSize.A4, 40.0F, 40.0F, 30.0F, 30.0F)
        Dim oWorker As New iTextSharp.text.html.simpleparser.HTMLWorker(Doc)
        Dim Str As IO.StringReader

        Dim sContent As String = ""

        Dim reader As TextReader = New StreamReader(Application.StartupPath & "\email.txt")
        sPath = reader.ReadToEnd
        Str = New IO.StringReader(textConvert(sContent))
        iTextSharp.text.pdf.PdfWriter.GetInstance(Doc, New IO.FileStream(sPath, IO.FileMode.Create))
        Doc.Open()
        oWorker.Parse(Str)
        Doc.Close()

    End Sub
    ''' <summary>
    ''' Encodes the string as UTF-8 and decodes it again. Nothing gives Nothing, and an error during
    ''' the round trip also gives Nothing.
    ''' </summary>
    Shared Function textConvert(ByVal S As String) As String
        If S Is Nothing Then Return Nothing
        Try
            Return System.Text.Encoding.UTF8.GetString(System.Text.Encoding.UTF8.GetBytes(S))
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Clears these input boxes; each cleared box raises TextChanged, so CalcValues reruns with 0
    ''' for the cleared values. D2, E2, F2, G2 and H2 keep their values. txtC2 stays empty until its
    ''' Leave handler clamps it.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNew.Click
        txtA2.Text = ""
        txtB2.Text = ""
        txtC2.Text = ""
        txtC3.Text = ""

        txtB17.Text = ""
        txtC17.Text = ""
        txtC24.Text = ""
        txtD24.Text = ""
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        frmAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Printing needs a name and an email first; focus goes to the first empty one and nothing is
    ''' printed.
    ''' </summary>
    Private Sub mnuPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPrint.Click
        If txtName.Text.Trim = "" Then
            MessageBox.Show("please enter name")
            txtName.Focus()
            Exit Sub
        End If

        If txtemail.Text.Trim = "" Then
            MessageBox.Show("please enter email")
            txtemail.Focus()
            Exit Sub
        End If

        PrintReport()

    End Sub

    Private Sub mnuVisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuVisitWebsite.Click
        System.Diagnostics.Process.Start("http://www.futurenow.example")
    End Sub

    ''' <summary>
    ''' End stops the program at once without the usual form closing events.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        End
    End Sub

    Private Sub lblVisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblVisitWebsite.Click
        System.Diagnostics.Process.Start("http://www.futurenow.example")
    End Sub

    ''' <summary>
    ''' Colors the label while the pointer is over it and restores the other color when the pointer
    ''' leaves.
    ''' </summary>
    Private Sub lblVisitWebsite_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVisitWebsite.MouseEnter
        lblVisitWebsite.ForeColor = Color.FromArgb(249, 151, 52)
    End Sub

    Private Sub lblVisitWebsite_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblVisitWebsite.MouseLeave
        lblVisitWebsite.ForeColor = Color.FromArgb(12, 83, 144)
    End Sub
End Class
