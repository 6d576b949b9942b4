Imports Palm_Master

<TestFixture>
Public Class ReadingTests

    ''' <summary>The reading screen of that name open inside PalmMaster, or Nothing.</summary>
    Private Shared Function Screen(main As PalmMaster, name As String) As Form
        ' Matches on the runtime type's name, so each screen can be named by a string in the test
        ' cases; disposed forms are skipped, and Nothing means the screen is not open.
        Return main.MdiChildren.FirstOrDefault(Function(c) c.GetType().Name = name AndAlso Not c.IsDisposed)
    End Function

    Private Shared Function Selected(imageName As String) As Boolean
        ' A row counts as selected when its Stts converts to True, which CBool gives for any
        ' nonzero value.
        Return CBool(Harness.Scalar("select Stts from PalmMaster where ImageName='" & imageName & "'"))
    End Function

    Private Shared Function Open(main As PalmMaster, menuItem As String, name As String) As Form
        ' Menu items are looked up by field name through Harness.Member, so the test cases can
        ' name them as strings.
        DirectCast(Harness.Member(main, menuItem), ToolStripMenuItem).PerformClick()
        ' Pumping lets the click's handler finish creating the MDI child before it is searched
        ' for.
        Harness.Pump()
        Dim form = Screen(main, name)
        Assert.That(form, [Is].Not.Null, menuItem & " did not open " & name & " inside PalmMaster")
        Return form
    End Function

    ''' <summary>
    ''' Columns: menu item, first screen, picture control, tick box, ImageName, heading, and the
    ''' screen Next leads to. Picture and ImageName differ for Special Sign (P1 against L1), and
    ''' Next can lead into another group, as from MarsLine1 to MercuryLine1 or from Quadrangles1 to
    ''' Triangles1.
    ''' </summary>
    <TestCase("LifeLineToolStripMenuItem", "LifeLine1", "P1", "C1", "P1", "Life Line P1", "LifeLine2")>
    <TestCase("HeartLineToolStripMenuItem1", "HeadLine1", "H1", "CH1", "H1", "Head Line H1", "HeadLine2")>
    <TestCase("HeadLineJoinedWithLifeLineToolStripMenuItem", "Head_Life1", "H_L1", "CH_L1", "H_L1", "Head Line Joined to Life Line H_L1", "Head_Life2")>
    <TestCase("HeadLineSeperatedFromLiToolStripMenuItem", "Head_s_Life1", "HsL1", "CHsL1", "HsL1", "Head Line Separated from Life Line HsL1", "Head_s_Life2")>
    <TestCase("HeartLineToolStripMenuItem2", "HeartLine1", "HR1", "CHR1", "HR1", "Heart Line HR1", "HeartLine2")>
    <TestCase("FateLineToolStripMenuItem1", "FateLine1", "F1", "CF1", "F1", "Fate Line F1", "FateLine2")>
    <TestCase("SunLineToolStripMenuItem1", "SunLine1", "S1", "CS1", "S1", "Sun Line S1", "SunLine2")>
    <TestCase("MarsLineToolStripMenuItem1", "MarsLine1", "R1", "CR1", "R1", "Mars Line R1", "MercuryLine1")>
    <TestCase("MercuryLineToolStripMenuItem1", "MercuryLine1", "M1", "CM1", "M1", "Mercury Line M1", "MercuryLine2")>
    <TestCase("TravelLineToolStripMenuItem1", "TravelLine1", "Z1", "CZ1", "Z1", "Travel Line Z1", "MarriageLine1")>
    <TestCase("MarriageLineToolStripMenuItem1", "MarriageLine1", "V1", "CV1", "V1", "Marriage Line V1", "IntuitionLine1")>
    <TestCase("IntuitionLineToolStripMenuItem1", "IntuitionLine1", "I1", "CI1", "I1", "Intuition Line I1", "IntuitionLine2")>
    <TestCase("MountOfJupiterToolStripMenuItem", "MountOfJupiter1", "J1", "CJ1", "J1", "Mount of Jupiter J1", "MountOfJupiter2")>
    <TestCase("MountOfToolStripMenuItem", "MountOfSaturn1", "K1", "CK1", "K1", "Mount of Saturn K1", "MountOfSaturn2")>
    <TestCase("AToolStripMenuItem", "MountOfSun1", "A1", "CA1", "A1", "Mount of Sun A1", "MountOfSun2")>
    <TestCase("MountOfMercuryToolStripMenuItem", "MountOfMercury1", "B1", "CB1", "B1", "Mount of Mercury B1", "MountOfMercury2")>
    <TestCase("MountOfUpperMarsToolStripMenuItem", "MountOfUpperMars1", "D1", "CD1", "D1", "Mount of Upper Mars D1", "MountOfLowerMars1")>
    <TestCase("MountOfLowerMarsToolStripMenuItem", "MountOfLowerMars1", "E1", "CE1", "E1", "Mount of Lower Mars E1", "MountOfLowerMars2")>
    <TestCase("MountOfVenusToolStripMenuItem", "MountOfVenus1", "O1", "CO1", "O1", "Mount of Venus O1", "MountOfVenus2")>
    <TestCase("MountOfMoonToolStripMenuItem", "MountOfMoon1", "G1", "CG1", "G1", "Mount of Moon G1", "MountOfMoon2")>
    <TestCase("QuadranglesToolStripMenuItem1", "Quadrangles1", "Q1", "CQ1", "Q1", "Quadrangles Q1", "Triangles1")>
    <TestCase("TrianglesToolStripMenuItem1", "Triangles1", "T1", "CT1", "T1", "Triangles T1", "Triangles2")>
    <TestCase("ThumbToolStripMenuItem1", "TF1", "N1", "CN1", "N1", "Thumb and Fingers N1", "TF2")>
    <TestCase("SpecialSignToolStripMenuItem", "SpecialSign1", "P1", "CP1", "L1", "Special Sign L1", "SpecialSign2")>
    <TestCase("TypeOfHandsToolStripMenuItem", "TypeOfHand1", "Y1", "CY1", "Y1", "Type Of Hands Y1", "TypeOfHand2")>
    <TestCase("YogToolStripMenuItem", "Yog1", "C1", "CC1", "C1", "Yog C1", "Yog2")>
    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub SelectMenuItemOpensItsScreenWherePickShowsTextUntickClearsAndNextPages(menuItem As String, first As String, picture As String, box As String, imageName As String, heading As String, nextScreen As String)
        Dim main = Harness.Start()
        Dim form = Open(main, menuItem, first)
        Dim tick = DirectCast(Harness.Member(form, box), CheckBox)
        Dim lblHdng = DirectCast(Harness.Member(form, "lblHdng"), Label)
        Dim text = DirectCast(Harness.Member(form, "RichTextBox1"), RichTextBox)
        ' A tick box stays hidden until its picture is pressed.
        Assert.That(tick.Visible, [Is].False)

        ' Pressing the picture selects its row, shows and checks its tick box, sets the heading to
        ' the item's title plus " :-", and fills the text with the row's Desc column.
        Harness.Press(DirectCast(Harness.Member(form, picture), Control))
        Assert.That(Selected(imageName), [Is].True)
        Assert.That(tick.Checked AndAlso tick.Visible, [Is].True)
        Assert.That(lblHdng.Text, [Is].EqualTo(heading & " :-"))
        ' Desc is quoted because it is a reserved word in SQL.
        Assert.That(text.Text, [Is].EqualTo(Harness.Scalar("select ""Desc"" from PalmMaster where ImageName='" & imageName & "'")))

        ' Pressing the checked box undoes everything the picture press did.
        Harness.Press(tick)
        Assert.That(Selected(imageName), [Is].False)
        ' A False result from OrElse means the box is both unchecked and hidden.
        Assert.That(tick.Checked OrElse tick.Visible, [Is].False)
        ' The joined string is empty only when the heading and the text are both empty.
        Assert.That(lblHdng.Text & text.Text, [Is].Empty)

        DirectCast(Harness.Member(form, "btnNxt"), Button).PerformClick()
        Harness.Pump()
        ' Next must open the following screen inside PalmMaster; whether the current screen stays
        ' open is not checked.
        Assert.That(Screen(main, nextScreen), [Is].Not.Null)
    End Sub

    ''' <summary>The four head and heart groups share the letter H: each Close clears its own rows only.</summary>
    <TestCase("HeartLineToolStripMenuItem1", "HeadLine1", "H1,H47")>
    <TestCase("HeadLineJoinedWithLifeLineToolStripMenuItem", "Head_Life1", "H_L1,H_L15")>
    <TestCase("HeadLineSeperatedFromLiToolStripMenuItem", "Head_s_Life1", "HsL1,HsL22")>
    <TestCase("HeartLineToolStripMenuItem2", "HeartLine1", "HR1,HR55")>
    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub CloseAnsweredYesClearsOnlyItsOwnGroup(menuItem As String, screenName As String, own As String)
        Dim main = Harness.Start()
        ' P83 and F1 belong to other groups, and the rest are two items from each of the four
        ' groups whose image names start with H.
        Dim rows = {"P83", "H1", "H47", "H_L1", "H_L15", "HR1", "HR55", "HsL1", "HsL22", "F1"}
        ' All ten rows are selected directly before the screen opens.
        Module1.executenonquery("update PalmMaster set Stts=1 where ImageName in ('" & String.Join("','", rows) & "')")
        Dim form = Open(main, menuItem, screenName)
        ' Yes answers Close's confirmation, after which the screen must be gone.
        Harness.Answer("Yes")
        DirectCast(Harness.Member(form, "BtnClose"), Button).PerformClick()
        Harness.Pump()
        Assert.That(Screen(main, screenName), [Is].Null)
        For Each row In rows
            ' A row must end unselected exactly when it is in the screen's own list: for HeadLine1
            ' only H1 and H47 are cleared, while H_L1, HR1 and HsL1 stay selected even though they
            ' also start with H.
            Assert.That(Selected(row), [Is].EqualTo(Not own.Split(","c).Contains(row)), row)
        Next
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub ASelectionIsTickedOnLoadWhenTheScreenIsOpenedAgainAndAfterPrev()
        Dim main = Harness.Start()
        Dim form = Open(main, "HeartLineToolStripMenuItem1", "HeadLine1")
        ' H2 is picked, then Next and Prv lead to a new HeadLine1, which has to show the tick from
        ' the stored selection when it loads.
        Harness.Press(DirectCast(Harness.Member(form, "H2"), Control))
        DirectCast(Harness.Member(form, "btnNxt"), Button).PerformClick()
        Harness.Pump()
        ' BtnPrv on HeadLine2 goes back to the first Head Line page.
        DirectCast(Harness.Member(Screen(main, "HeadLine2"), "BtnPrv"), Button).PerformClick()
        Harness.Pump()
        Dim back = Screen(main, "HeadLine1")
        ShowsOnlyH2Ticked(back, form)
        ' Closing with Close rather than BtnClose queues no answer, and the final assert shows H2
        ' is still selected, so the reopened screen must tick it again.
        back.Close()
        ShowsOnlyH2Ticked(Open(main, "HeartLineToolStripMenuItem1", "HeadLine1"), back)
        Assert.That(Selected("H2"), [Is].True)
    End Sub

    Private Shared Sub ShowsOnlyH2Ticked(form As Form, before As Form)
        ' Comparing against the earlier instance proves the tick came from loading and not from a
        ' form kept alive.
        Assert.That(form, [Is].Not.SameAs(before), "a new HeadLine1 was loaded")
        Dim ch2 = DirectCast(Harness.Member(form, "CH2"), CheckBox)
        Assert.That(ch2.Checked AndAlso ch2.Visible, [Is].True)
        ' CH1 stays hidden because only H2 was picked.
        Assert.That(DirectCast(Harness.Member(form, "CH1"), CheckBox).Visible, [Is].False)
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub AFailedQueryLeavesNoEarlierResultForTheScreenToRead()
        Harness.Start()
        Module1.executereader("select ID from PalmMaster where ImageName in ('P1','P2')")
        ' Read moves the first query's reader onto a row, so a live earlier result exists that a
        ' screen could read.
        Module1.MyReader.Read()
        Harness.Answer("OK")
        ' The failing query shows one message, answered by the queued OK, and must leave MyReader
        ' set to Nothing.
        Module1.executereader("select ID from NoSuchTable")
        Assert.That(Harness.Messages.Count, [Is].EqualTo(1), "the failure is shown")
        Assert.That(Module1.MyReader, [Is].Null, "the earlier query's reader is not left to read")
    End Sub

    <Test, Apartment(Threading.ApartmentState.STA)>
    Public Sub WithHindiCheckedAPictureShowsItsHindiHeadingAndText()
        Dim main = Harness.Start()
        ' The Hindi menu item checks rbHindi, and that changes which heading and text a picture
        ' shows.
        main.HindiToolStripMenuItem.PerformClick()
        Assert.That(main.rbHindi.Checked, [Is].True)
        Dim form = Open(main, "HeartLineToolStripMenuItem1", "HeadLine1")
        Harness.Press(DirectCast(Harness.Member(form, "H1"), Control))
        ' The Hindi heading has no " :-" suffix, and the text comes from DescH rather than Desc.
        Assert.That(DirectCast(Harness.Member(form, "lblHdng"), Label).Text, [Is].EqualTo("Hindi: Head Line H1"))
        Assert.That(DirectCast(Harness.Member(form, "RichTextBox1"), RichTextBox).Text, [Is].EqualTo(Harness.Scalar("select DescH from PalmMaster where ImageName='H1'")))
    End Sub
End Class
