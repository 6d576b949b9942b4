Imports Palm_Master

<TestFixture>
Public Class PrintTests

    ''' <summary>The report viewer's text as its lines, without the blank line after each row.</summary>
    Private Shared Function Lines(viewer As Microsoft.Reporting.WinForms.ReportViewer) As String()
        ' Splitting on CR LF with RemoveEmptyEntries drops the blank line after each row, so "A",
        ' CR LF, CR LF, "B" gives just A and B; any other empty line in the text is dropped as
        ' well.
        Return viewer.Text.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub EnglishPrintAsksTheNameAndShowsHeaderAndSelectionsInIdOrder()
        Dim main = Harness.Start()
        main.LifeLineToolStripMenuItem.PerformClick()
        Harness.Pump()
        ' P3 is picked before P1, yet the expected report lists P1 first, so the order of the
        ' report cannot come from the order of picking.
        Harness.Press(F.LifeLine1.P3)
        Harness.Press(F.LifeLine1.P1)
        main.q1.PerformClick()
        Harness.Pump()
        ' The handler for the name dialog is registered before the print click, because that click
        ' is what raises the dialog; it types the name and presses Show.
        Harness.OnDialog(Sub(dlg)
                             Dim nameForm = DirectCast(dlg, FormNwNme)
                             nameForm.txtName.Text = "Ravi O'Neil"
                             nameForm.btnShow.PerformClick()
                         End Sub)
        main.PrintToolStripMenuItem1.PerformClick()
        ' A longer pump than the other steps use, before the report's text is read.
        Harness.Pump(500)

        ' The given name is written both to the LastPerson row with TtlId 3 and to the LastPerson
        ' column of header row 1.
        Assert.That(Harness.Scalar("select PrsnName from LastPerson where TtlId=3"), [Is].EqualTo("Ravi O'Neil"))
        Assert.That(Harness.Scalar("select LastPerson from HeaderInfo where ID=1"), [Is].EqualTo("Ravi O'Neil"))
        Dim report = main.MdiChildren.OfType(Of PrintSlctn)().Single()
        Assert.That(report.Visible, [Is].True)
        ' Three header lines and the person come first, then a heading and text pair for each
        ' selection: the two life line rows, then the remedy q1.
        Assert.That(Lines(report.ReportViewer1), [Is].EqualTo({
            "Company Name", "Address Line 1", "Address Line 2", "Ravi O'Neil",
            "Life Line P1", "Reading text for P1 (placeholder).",
            "Life Line P3", "Reading text for P3 (placeholder).",
            "Remedy q1", "Remedy text for q1 (placeholder)."}))
        ' An empty list shows that printing raised no message box at all.
        Assert.That(Harness.Messages, [Is].Empty)

        ' Closing the report clears the person from the header again.
        Harness.Answer("Yes")
        report.BtnClose.PerformClick()
        Harness.Pump()
        ' The header's person is reset to a single space, not to an empty string.
        Assert.That(Harness.Scalar("select LastPerson from HeaderInfo where ID=1"), [Is].EqualTo(" "))
        Assert.That(main.MdiChildren.OfType(Of PrintSlctn)().Any(), [Is].False)
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub HindiPrintUsesTheGivenNameAndTheHindiColumns()
        Dim main = Harness.Start()
        main.HindiToolStripMenuItem.PerformClick()
        Harness.Pump()
        Assert.That(main.rbHindi.Checked, [Is].True)
        ' Rows are selected by ID instead of through the screens; the report's three entries P2,
        ' H1 and q9 come from these three rows.
        Module1.executenonquery("update PalmMaster set Stts=1 where ID in (940, 84, 2)")
        ' A name given earlier, as Save Record leaves it.
        main.nme = "Sita"
        main.Text = "Palm Master [Sita]"
        ' Changing the stored company name here shows that the first report line is read from
        ' header row 1 at print time.
        Module1.executenonquery("update HeaderInfo set CompanyName='Palm House' where ID=1")
        main.PrintToolStripMenuItem1.PerformClick()
        Harness.Pump(500)

        Assert.That(Harness.Scalar("select PrsnName from LastPerson where TtlId=3"), [Is].EqualTo("Sita"))
        ' With Hindi checked, print opens PrintSlctnH and never the English PrintSlctn.
        Assert.That(main.MdiChildren.OfType(Of PrintSlctn)().Any(), [Is].False)
        Dim report = main.MdiChildren.OfType(Of PrintSlctnH)().Single()
        Assert.That(Lines(report.ReportViewer1), [Is].EqualTo({
            "Palm House", "Address Line 1", "Address Line 2", "Sita",
            "Hindi: Life Line P2", "Hindi reading text for P2 (placeholder).",
            "Hindi: Head Line H1", "Hindi reading text for H1 (placeholder).",
            "Hindi: Remedy q9", "Hindi remedy text for q9 (placeholder)."}))
        Assert.That(Harness.Messages, [Is].Empty)
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub WithNothingSelectedPrintOnlySaysSo()
        Dim main = Harness.Start()
        main.nme = "Sita"
        main.Text = "Palm Master [Sita]"
        ' The single OK answers the no-selection message; no name dialog handler is set, because
        ' no dialog should appear.
        Harness.Answer("OK")
        main.PrintToolStripMenuItem1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"There Is No Print Selection To Print"}))
        Assert.That(main.MdiChildren.OfType(Of PrintSlctn)().Any() OrElse main.MdiChildren.OfType(Of PrintSlctnH)().Any(), [Is].False)
        ' The stored person stays a single space, so nothing is written when there is nothing to
        ' print.
        Assert.That(Harness.Scalar("select PrsnName from LastPerson where TtlId=3"), [Is].EqualTo(" "))
    End Sub
End Class
