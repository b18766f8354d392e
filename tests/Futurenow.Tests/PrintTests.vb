Public Class PrintTests
    Implements IDisposable

    Private ReadOnly form As New Form1
    Private ReadOnly path As String = IO.Path.Combine(IO.Path.GetTempPath(), "futurenow-report.pdf")
    ' PrintReport reads pdf.txt beside the running executable, which under dotnet test is the test
    ' host, so the template that the build copies here is put beside it for the test.
    Private ReadOnly template As String = IO.Path.Combine(Application.StartupPath, "pdf.txt")
    Private ReadOnly copied As Boolean = Not File.Exists(template)

    Public Sub New()
        If copied Then File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "pdf.txt"), template)
        form.Show()
        File.Delete(path)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(path)
        If copied Then File.Delete(template)
    End Sub

    <Fact>
    Public Sub FilePrintNeedsANameThenWritesEveryValueBesideItsCaption()
        form.txtemail.Text = "ann@example.org"
        form.SaveFileDialog1.FileName = path
        Dim message As String = Nothing
        ' Mono's message box form keeps its text in a private string field.
        Form1Tests.WhenDialogOpens(Sub(box)
                                       message = String.Join("|", From field In box.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic)
                                                                  Where field.FieldType Is GetType(String) Select CStr(field.GetValue(box)))
                                       box.Close()
                                   End Sub)
        form.mnuPrint.PerformClick()
        Assert.Contains("please enter name", message)
        Assert.False(File.Exists(path))

        form.txtName.Text = "Ann Lee"
        Form1Tests.EnterWorkedPlan(form)
        Form1Tests.WhenDialogOpens(Sub(dialog) CType(dialog.AcceptButton, Button).PerformClick())
        form.mnuPrint.PerformClick()

        ' The page's text runs in order; a caption that wraps in its cell is joined again by spaces.
        Dim content = Text.Encoding.ASCII.GetString(New iTextSharp.text.pdf.PdfReader(path).GetPageContent(1))
        Dim shown = String.Join(" ", From run As Match In Regex.Matches(content, "\(((?:\\.|[^\\)])*)\)\s*Tj") Select Regex.Unescape(run.Groups(1).Value))
        For Each line In {"Name: Ann Lee", "Email: ann@example.org", "DPA per year 20000", "Pay per Day (365) 54.79",
                          "Pay per Week 384.62", "Pay per Month 1666.67", "Pay per Hour (continuous) 2.28", "Commission % 20",
                          "Commission/Sale 100", "TTL# of Items to Reach DPA 250", "Target Work Days/Week 5",
                          "Target Work Hours/Week 40", "Target Work Hours/Year 1920", "ADJ Pay/Hour Worked 6.85"}
            Assert.Contains(line, shown)
        Next

        ' Printing again and cancelling the save dialog writes nothing under the last file name.
        File.Delete(path)
        Form1Tests.WhenDialogOpens(Sub(dialog) CType(dialog.CancelButton, Button).PerformClick())
        form.mnuPrint.PerformClick()
        Assert.False(File.Exists(path))
    End Sub
End Class
