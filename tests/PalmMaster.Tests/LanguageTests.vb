''' <summary>
''' Checks that the language stored in Lnguge row 1 decides which menu item and radio button are
''' ticked when PalmMaster opens, and that choosing English writes English back.
''' </summary>
<TestFixture>
Public Class LanguageTests

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub StoredHindiIsTickedAtStartAndEnglishIsStoredAgainFromTheMenu()
        Dim main = Harness.Start()
        main.Close()
        Harness.Pump()
        ' Hindi is stored while the form is closed, so the newly shown instance must take its tick
        ' from the table, not from Start's English.
        Module1.executenonquery("update Lnguge set Lang='Hindi' where id=1")
        main = F.PalmMaster
        main.Show()
        Harness.Pump()
        Assert.That(main.HindiToolStripMenuItem.Checked, [Is].True)
        Assert.That(main.rbHindi.Checked, [Is].True)
        Assert.That(main.EnglishToolStripMenuItem.Checked, [Is].False)

        main.EnglishToolStripMenuItem.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Scalar("select Lang from Lnguge where id=1"), [Is].EqualTo("English"))
        Assert.That(main.rbEnglish.Checked, [Is].True)
        Assert.That(main.HindiToolStripMenuItem.Checked, [Is].False)
    End Sub
End Class
