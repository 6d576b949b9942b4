Imports Palm_Master

''' <summary>
''' Each test begins with Harness.Start, so it sees English ticked, no child screens open, no
''' PalmMaster row with Stts=1 and an empty message list.
''' </summary>
<TestFixture>
Public Class HelpRemedyTests

    ''' <summary>Checks the open help form of the given type: heading, text and front panel of row id, and Label2.</summary>
    Private Shared Sub AssertHelp(Of T As Form)(main As PalmMaster, id As Integer, panel As String, lang As String)
        ' Single() fails the test when no form of type T is open or when more than one is, so it
        ' also catches a second copy stacked by reopening.
        Dim frm = main.MdiChildren.OfType(Of T)().Single()
        ' The column is chosen by lang, so "E" reads LineNameE and DescE and "H" reads LineNameH
        ' and DescH; the expected text comes from tblHlp itself, not from constants.
        Assert.That(frm.Controls.Find("lineHdng", False)(0).Text, [Is].EqualTo(Harness.Scalar("select LineName" & lang & " from tblHlp where ID=" & id)))
        Assert.That(frm.Controls.Find("richHlpTxt", False)(0).Text, [Is].EqualTo(Harness.Scalar("select Desc" & lang & " from tblHlp where ID=" & id)))
        ' BringToFront puts a control at index 0 of its parent's Controls, so the first control's
        ' name shows which picture panel the handler raised.
        Assert.That(frm.Controls(0).Name, [Is].EqualTo(panel), "panel in front")
        ' Label2 on the main form must hold the id of the help row last shown, written as text.
        Assert.That(main.Label2.Text, [Is].EqualTo(CStr(id)))
    End Sub

    Private Shared Sub AssertRemedy(main As PalmMaster, remedyItem As String, lang As String)
        Dim frm = main.MdiChildren.OfType(Of Remedy)().Single()
        ' The menu item's current text is both the expected heading and the key used below to find
        ' the answer in Rmdy.
        Assert.That(frm.Label1.Text, [Is].EqualTo(CType(Harness.Member(main, remedyItem), ToolStripMenuItem).Text))
        ' The answer is found by question text in the same language, e.g. with lang "H" the item
        ' text is compared with R_Q_H and R_A_H is expected.
        Assert.That(frm.richHlpTxt.Text, [Is].EqualTo(Harness.Scalar("select R_A_" & lang & " from Rmdy where R_Q_" & lang & "='" & CType(Harness.Member(main, remedyItem), ToolStripMenuItem).Text & "'")))
        Assert.That(frm.cb1.Checked, [Is].True)
    End Sub

    ' Each Help item, its tblHlp ID and the picture panel its handler brings to front.
    <TestCase("ToolStripMenuItem3", 1, "a"), TestCase("ToolStripMenuItem4", 2, "b"), TestCase("ToolStripMenuItem7", 3, "c"),
     TestCase("ToolStripMenuItem8", 4, "d"), TestCase("ToolStripMenuItem9", 5, "e"), TestCase("ToolStripMenuItem11", 6, "f"),
     TestCase("ToolStripMenuItem12", 7, "g"), TestCase("ToolStripMenuItem13", 8, "h"),
     TestCase("PracticalOrImaginativeToolStripMenuItem", 9, "i"), TestCase("AggressiveOnResistantToolStripMenuItem", 10, "j"),
     TestCase("ToolStripMenuItem24", 11, "k"), TestCase("ToolStripMenuItem25", 12, "l"), TestCase("ToolStripMenuItem26", 13, "m"),
     TestCase("TriangleToolStripMenuItem", 14, "n"), TestCase("CrossesToolStripMenuItem", 15, "o"),
     TestCase("ToolStripMenuItem10", 16, "p"), TestCase("ToolStripMenuItem14", 17, "q"), TestCase("ToolStripMenuItem16", 18, "r"),
     TestCase("ToolStripMenuItem17", 19, "s"), TestCase("ToolStripMenuItem18", 20, "t"), TestCase("ToolStripMenuItem19", 21, "w"),
     TestCase("ToolStripMenuItem20", 22, "v"), TestCase("ToolStripMenuItem21", 23, "u")>
    <Apartment(Threading.ApartmentState.STA)>
    Public Sub HelpItemShowsItsRowInEnglishThenInHindi(name As String, id As Integer, panel As String)
        Dim main = Harness.Start()
        CType(Harness.Member(main, name), ToolStripMenuItem).PerformClick()
        Harness.Pump()
        ' In English the menu item carries its row's LineNameE, the same text that AssertHelp then
        ' expects as the form's heading.
        Assert.That(CType(Harness.Member(main, name), ToolStripMenuItem).Text, [Is].EqualTo(Harness.Scalar("select LineNameE from tblHlp where ID=" & id)))
        AssertHelp(Of Help_)(main, id, panel, "E")
        ' Closing the English form first means the later check that no Help_ is open tests the
        ' Hindi click alone.
        main.MdiChildren.OfType(Of Help_)().Single().BtnClose.PerformClick()
        main.HindiToolStripMenuItem.PerformClick()
        CType(Harness.Member(main, name), ToolStripMenuItem).PerformClick()
        Harness.Pump()
        AssertHelp(Of HelpH_)(main, id, panel, "H")
        Assert.That(main.MdiChildren.OfType(Of Help_)().Any(), [Is].False)
        Assert.That(Harness.Messages, [Is].Empty)
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub EachRemedyShowsItsTextAndSelectsItsIdForPrint(<Range(1, 19)> n As Integer)
        Dim main = Harness.Start()
        ' The remedy items are named q1 to q19, so the Range runs once for each item.
        Dim remedyItem = "q" & n
        CType(Harness.Member(main, remedyItem), ToolStripMenuItem).PerformClick()
        Harness.Pump()
        AssertRemedy(main, remedyItem, "E")
        ' Item qn flags PalmMaster row 931+n, e.g. q5 sets Stts=1 on ID 936; since Start clears
        ' every Stts, the count check below proves exactly that one row is flagged.
        Assert.That(Harness.Scalar("select ID from PalmMaster where Stts=1"), [Is].EqualTo(931 + n))
        Assert.That(Harness.Scalar("select count(*) from PalmMaster where Stts=1"), [Is].EqualTo(1))
        Assert.That(main.Label3.Text, [Is].EqualTo(CStr(931 + n)))
        main.MdiChildren.OfType(Of Remedy)().Single().BtnClose.PerformClick()
        main.HindiToolStripMenuItem.PerformClick()
        CType(Harness.Member(main, remedyItem), ToolStripMenuItem).PerformClick()
        Harness.Pump()
        AssertRemedy(main, remedyItem, "H")
        Assert.That(Harness.Messages, [Is].Empty)
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub ChangingTheLanguageShowsTheOpenHelpAndRemedyAgainInTheNewLanguage()
        Dim main = Harness.Start()
        ' Opens help row 11 (panel k) and remedy q5 together, so one language switch has to
        ' rebuild both open screens.
        main.ToolStripMenuItem24.PerformClick()
        main.q5.PerformClick()
        Harness.Pump()
        main.HindiToolStripMenuItem.PerformClick()
        Harness.Pump()
        ' After the switch the English help form must be gone and HelpH_ shown on the same row,
        ' with the remedy redrawn in Hindi.
        Assert.That(main.MdiChildren.OfType(Of Help_)().Any(), [Is].False)
        AssertHelp(Of HelpH_)(main, 11, "k", "H")
        AssertRemedy(main, "q5", "H")

        ' Switching back reverses it: HelpH_ is closed and Help_ and the remedy come back in
        ' English on the same row.
        main.EnglishToolStripMenuItem.PerformClick()
        Harness.Pump()
        Assert.That(main.MdiChildren.OfType(Of HelpH_)().Any(), [Is].False)
        AssertHelp(Of Help_)(main, 11, "k", "E")
        AssertRemedy(main, "q5", "E")
        Assert.That(Harness.Messages, [Is].Empty)
    End Sub
End Class
