Imports Palm_Master

''' <summary>The File menu: New, Save / Update / Open / Delete Record, Change Print Header, About Us and Exit.</summary>
<TestFixture>
Public Class RecordTests

    ''' <summary>
    ''' Inserts one PersonInfo row, with city Pune and address Road plus the ID, and one PrintMaster
    ''' link for each extra argument; Person(2, "Meena", 30, 940) gives one person linked to
    ''' PalmMaster rows 30 and 940.
    ''' </summary>
    Private Shared Sub Person(id As Integer, name As String, ParamArray links() As Integer)
        Module1.executenonquery("insert into PersonInfo(ID,PrsnName,PrsnCity,PrsnAdd) values(" & id & ",'" & name & "','Pune','Road " & id & "')")
        For Each link In links
            Module1.executenonquery("insert into PrintMaster(CustomerID,PalmMasterID) values(" & id & "," & link & ")")
        Next
    End Sub

    Private Shared Function Count(sql As String) As Integer
        ' Scalar returns an object, and CInt turns the count(*) result into a number for
        ' comparison.
        Return CInt(Harness.Scalar(sql))
    End Function

    ''' <summary>
    ''' Queues a handler for the next name dialog, which types the given name and then presses Show.
    ''' </summary>
    Private Shared Sub EnterName(name As String)
        ' The click is posted: a refusal's message box must open after this answer returns.
        Harness.OnDialog(Sub(dlg)
                             CType(dlg, FormNwNme).txtName.Text = name
                             dlg.BeginInvoke(New Action(AddressOf CType(dlg, FormNwNme).btnShow.PerformClick))
                         End Sub)
    End Sub

    ''' <summary>
    ''' Order(1) runs this test first in the fixture, and Exit uses Order(100) so that it runs last.
    ''' </summary>
    <Test, Order(1), Apartment(Threading.ApartmentState.STA)>
    Public Sub NewAsksBeforeClearingSelectionsRefusesABlankNameAndShowsTheName()
        Dim main = Harness.Start()
        ' Two rows are marked selected so that New's clearing can be counted.
        Module1.executenonquery("update PalmMaster set Stts=1 where ID in (5,932)")
        main.LifeLineToolStripMenuItem.PerformClick()
        main.nme = "Ravi"
        ' No to New's warning must leave both selections, the name and the open Life Line screen
        ' as they were.
        Harness.Answer("No")
        main.NewToolStripMenuItem1.PerformClick()
        Harness.Pump()
        Assert.That(Count("select count(*) from PalmMaster where Stts=1"), [Is].EqualTo(2))
        Assert.That(main.nme, [Is].EqualTo("Ravi"))
        Assert.That(main.MdiChildren.Length, [Is].EqualTo(1))

        ' On the second New, Yes answers the warning; the first name handler enters only spaces,
        ' which is refused with a message answered OK, and the second handler supplies Asha Rao.
        Harness.Answer("Yes")
        EnterName("   ")
        Harness.Answer("OK")
        EnterName("Asha Rao")
        main.NewToolStripMenuItem1.PerformClick()
        Harness.Pump()
        ' The warning appears once for each New, and the name made only of spaces is refused once,
        ' so it counts as blank.
        Assert.That(Harness.Messages, [Is].EqualTo({"All Selected Lines Will Be Remove ! Do You Wish To Continue !",
            "All Selected Lines Will Be Remove ! Do You Wish To Continue !", "Name Must Be Enter !"}))
        ' An accepted name goes into the title in brackets, into nme and into the LastPerson row,
        ' while all selections are cleared and the open screen is closed.
        Assert.That(main.Text, [Is].EqualTo("Palm Master [Asha Rao]"))
        Assert.That(main.nme, [Is].EqualTo("Asha Rao"))
        Assert.That(Harness.Scalar("select PrsnName from LastPerson where TtlId=3"), [Is].EqualTo("Asha Rao"))
        Assert.That(Count("select count(*) from PalmMaster where Stts=1"), [Is].EqualTo(0))
        Assert.That(main.MdiChildren, [Is].Empty)
    End Sub

    <Test, Order(2), Apartment(Threading.ApartmentState.STA)>
    Public Sub SaveGivesTheNextIdAndLinksTheSelections()
        Dim main = Harness.Start()
        ' With ID 4 as the only stored person, the form must propose 5, one past the highest ID
        ' rather than one past the count, which would give 2.
        Person(4, "Old")
        Module1.executenonquery("update PalmMaster set Stts=1 where ID in (1,932)")
        main.nme = "Ravi"
        main.SaveToolStripMenuItem2.PerformClick()
        ' SaveCstmrDtl is reached through F, and the test ends by checking that this very instance
        ' was disposed.
        Dim form = F.SaveCstmrDtl
        Assert.That(form.ComboBox1.Text, [Is].EqualTo("5"))
        ' The name field is prefilled from nme.
        Assert.That(form.tbName.Text, [Is].EqualTo("Ravi"))
        form.tbCity.Text = "Agra"
        ' The two OKs answer the saved message and then the ID message.
        Harness.Answer("OK")
        Harness.Answer("OK")
        form.Button1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"Record Successfully saved ", "Your ID is 5"}))
        Assert.That(Harness.Scalar("select PrsnCity from PersonInfo where ID=5 and PrsnName='Ravi'"), [Is].EqualTo("Agra"))
        Assert.That(Count("select count(*) from PrintMaster where CustomerID=5 and PalmMasterID in (1,932)"), [Is].EqualTo(2))
        ' Only the selected rows 1 and 932 are linked, and a total of 2 shows that no other links
        ' were made.
        Assert.That(Count("select count(*) from PrintMaster"), [Is].EqualTo(2))
        ' The new person becomes the open one: LastPerson holds the ID as text.
        Assert.That(Harness.Scalar("select ID from LastPerson where TtlId=3"), [Is].EqualTo("5"))
        Assert.That(main.Text, [Is].EqualTo("Palm Master [Ravi]"))
        Assert.That(form.IsDisposed, [Is].True)
    End Sub

    <Test, Order(3), Apartment(Threading.ApartmentState.STA)>
    Public Sub UpdateRelinksTheOpenPersonAndOpenRestoresAnothersSelections()
        Dim main = Harness.Start()
        ' Person 1 starts linked to row 10 and person 2 to rows 30 and 940; setting LastPerson to
        ' ID 1 makes person 1 the open record that Update works on.
        Person(1, "Ravi", 10)
        Person(2, "Meena", 30, 940)
        Module1.executenonquery("update LastPerson set ID='1', PrsnName='Ravi' where TtlId=3")
        ' Rows 20 and 21 are the selections that Update must store in place of the old link to 10.
        Module1.executenonquery("update PalmMaster set Stts=1 where ID in (20,21)")
        main.SaveToolStripMenuItem1.PerformClick()
        Dim form = F.CstmrDtl
        Assert.That(form.ComboBox1.Text, [Is].EqualTo("1"))
        form.tbCity.Text = "Delhi"
        Harness.Answer("Yes")
        Harness.Answer("OK")
        form.Button1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"Do You Wish To Update This Record?", "Record Successfully Updated "}))
        Assert.That(Harness.Scalar("select PrsnCity from PersonInfo where ID=1"), [Is].EqualTo("Delhi"))
        Assert.That(Count("select count(*) from PrintMaster where CustomerID=1 and PalmMasterID in (20,21)"), [Is].EqualTo(2))
        ' Two links in total for person 1 show that the link to 10 was removed rather than kept.
        Assert.That(Count("select count(*) from PrintMaster where CustomerID=1"), [Is].EqualTo(2))

        ' A reading screen is opened first so the test can check that Open closes it.
        main.LifeLineToolStripMenuItem.PerformClick()
        main.OpenToolStripMenuItem1.PerformClick()
        Dim open = F.OpenCstmrDtl
        ' The Open form starts on the open person, ID 1.
        Assert.That(open.ComboBox1.Text, [Is].EqualTo("1"))
        ' Items are matched through CInt, so the choice works whatever type the list holds;
        ' picking 2 fills the name field with Meena.
        open.ComboBox1.SelectedItem = open.ComboBox1.Items.Cast(Of Object)().First(Function(i) CInt(i) = 2)
        Assert.That(open.tbName.Text, [Is].EqualTo("Meena"))
        open.Button1.PerformClick()
        Harness.Pump()
        ' Open marks exactly the stored links 30 and 940 and clears the earlier selections 20 and
        ' 21, since only two rows are selected in all.
        Assert.That(Count("select count(*) from PalmMaster where Stts=1 and ID in (30,940)"), [Is].EqualTo(2))
        Assert.That(Count("select count(*) from PalmMaster where Stts=1"), [Is].EqualTo(2))
        Assert.That(main.Text, [Is].EqualTo("Palm Master [Meena]"))
        Assert.That(main.MdiChildren, [Is].Empty, "the reading screen open before Open is closed")
        Assert.That(Harness.Scalar("select ID from LastPerson where TtlId=3"), [Is].EqualTo("2"))
    End Sub

    <Test, Order(4), Apartment(Threading.ApartmentState.STA)>
    Public Sub DeleteRemovesTheOpenPersonWithTheirLinks()
        Dim main = Harness.Start()
        ' Person 1 has two links and person 2 has one, so a delete that touched another person's
        ' links would change the count for ID 2.
        Person(1, "Ravi", 10, 11)
        Person(2, "Meena", 30)
        Module1.executenonquery("update LastPerson set ID='1', PrsnName='Ravi' where TtlId=3")
        ' The title is set by hand so that its reset to plain Palm Master can be seen.
        main.Text = "Palm Master [Ravi]"
        main.DToolStripMenuItem.PerformClick()
        Dim form = F.DltCstmrDtl
        Assert.That(form.ComboBox1.Text, [Is].EqualTo("1"))
        Harness.Answer("Yes")
        Harness.Answer("OK")
        form.btnDlt.PerformClick()
        Harness.Pump()
        ' The second message is checked with the exact text the program shows.
        Assert.That(Harness.Messages, [Is].EqualTo({"Do You Wish To Delete This Record?", "Recocd Successfully Deleted"}))
        Assert.That(Count("select count(*) from PersonInfo"), [Is].EqualTo(1))
        Assert.That(Count("select count(*) from PrintMaster where CustomerID=1"), [Is].EqualTo(0))
        Assert.That(Count("select count(*) from PrintMaster where CustomerID=2"), [Is].EqualTo(1))
        ' Deleting the open person resets LastPerson's ID to a single space, and the form's list
        ' is refilled with only ID 2.
        Assert.That(Harness.Scalar("select ID from LastPerson where TtlId=3"), [Is].EqualTo(" "))
        Assert.That(main.Text, [Is].EqualTo("Palm Master"))
        Assert.That(form.ComboBox1.Items.Cast(Of Object)().Select(Function(i) CInt(i)), [Is].EqualTo({2}))
    End Sub

    <Test, Order(5), Apartment(Threading.ApartmentState.STA)>
    Public Sub NothingToOpenDeleteOrUpdateAndEmptyNamesAreRefused()
        Dim main = Harness.Start()
        ' Three OKs answer the three refusals, because no person is stored and none is open.
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("OK")
        main.OpenToolStripMenuItem1.PerformClick()
        main.DToolStripMenuItem.PerformClick()
        main.SaveToolStripMenuItem1.PerformClick()
        Assert.That(main.MdiChildren, [Is].Empty)

        ' Save runs with nme never set in this test, and its refusal, answered by the next OK,
        ' comes when Button1 is clicked.
        main.SaveToolStripMenuItem2.PerformClick()
        Harness.Answer("OK")
        F.SaveCstmrDtl.Button1.PerformClick()
        Person(1, "Ravi")
        Module1.executenonquery("update LastPerson set ID='1', PrsnName='Ravi' where TtlId=3")
        main.SaveToolStripMenuItem1.PerformClick()
        ' A single space as the name is refused by Update, and the stored name stays Ravi.
        F.CstmrDtl.tbName.Text = " "
        Harness.Answer("OK")
        F.CstmrDtl.Button1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"There Is No Record To Open !", "There Is No Record To Delete !",
            "No Record Open For Updation !", "Please enter Your Name !", "Name Must Be Enter!"}))
        ' One person in all shows that the refused Save added nothing.
        Assert.That(Count("select count(*) from PersonInfo"), [Is].EqualTo(1))
        Assert.That(Harness.Scalar("select PrsnName from PersonInfo where ID=1"), [Is].EqualTo("Ravi"))
    End Sub

    <Test, Order(6), Apartment(Threading.ApartmentState.STA)>
    Public Sub ChangePrintHeaderStoresTheNewHeaderAndRefusesAnEmptyName()
        Dim main = Harness.Start()
        main.ChangeHeaderToolStripMenuItem.PerformClick()
        Dim form = F.ChangeHeader
        ' The form opens showing the stored header.
        Assert.That(form.tbName.Text, [Is].EqualTo("Company Name"))
        Assert.That(form.tbAdd1.Text, [Is].EqualTo("Address Line 1"))
        Dim apostrophe As New KeyPressEventArgs("'"c)
        ' OnKeyPress is protected, so reflection raises KeyPress on tbName the way a typed key
        ' would.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.tbName, {apostrophe})
        Assert.That(apostrophe.Handled, [Is].True, "a typed apostrophe is dropped, not turned into a backspace")
        form.tbName.Text = ""
        Harness.Answer("OK")
        form.Button1.PerformClick()
        ' The check comes right after the click: the empty company name was refused and the stored
        ' header is unchanged.
        Assert.That(Harness.Scalar("select CompanyName from HeaderInfo where ID=1"), [Is].EqualTo("Company Name"))
        form.tbName.Text = "Palm House"
        form.tbAdd1.Text = "12 Mall Road"
        form.tbAdd2.Text = "Shimla"
        Harness.Answer("OK")
        form.Button1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"Company Name must be enter !", "Header Changed"}))
        ' The || operator joins the three columns into one string, so a single scalar checks all
        ' of them.
        Assert.That(Harness.Scalar("select CompanyName || '|' || Add1 || '|' || Add2 from HeaderInfo where ID=1"),
            [Is].EqualTo("Palm House|12 Mall Road|Shimla"))
    End Sub

    <Test, Order(7), Apartment(Threading.ApartmentState.STA)>
    Public Sub AboutUsOpensInsidePalmMasterWithTheProgramsNameAndVersion()
        Dim main = Harness.Start()
        main.AToolStripMenuItem1.PerformClick()
        Harness.Pump()
        Dim about = F.AboutUs
        ' The expected texts are read from the program's own assembly, so they follow whatever
        ' product name and version it carries.
        Dim asm = GetType(PalmMaster).Assembly
        Assert.That(about.Visible, [Is].True)
        ' About Us must open as an MDI child of the main window.
        Assert.That(about.MdiParent, [Is].SameAs(main))
        Assert.That(about.lblProduct.Text, [Is].EqualTo(asm.GetCustomAttributes(GetType(Reflection.AssemblyProductAttribute), False).Cast(Of Reflection.AssemblyProductAttribute)().Single().Product))
        Assert.That(about.lblVersion.Text, [Is].EqualTo("Version " & asm.GetName().Version.ToString()))
    End Sub

    <Test, Order(100), Apartment(Threading.ApartmentState.STA)>
    Public Sub ExitAsksThenClearsSelectionsAndClosesPalmMasterWithItsHelperWindows()
        Dim main = Harness.Start()
        Module1.executenonquery("update PalmMaster set Stts=1 where ID in (5,932)")
        ' The helper windows are captured before exiting so that these exact instances can be
        ' checked as disposed.
        Dim checkCdForm = F.CheckCD, loadingForm = F.Loading
        ' No to the exit question leaves the program open; the later Yes clears all selections and
        ' closes the main window.
        Harness.Answer("No")
        main.ExitToolStripMenuItem1.PerformClick()
        Harness.Pump()
        Assert.That(main.Visible, [Is].True)
        Harness.Answer("Yes")
        main.ExitToolStripMenuItem1.PerformClick()
        Harness.Pump()
        Assert.That(Harness.Messages, [Is].EqualTo({"Do you wish to exit this program?", "Do you wish to exit this program?"}))
        Assert.That(Count("select count(*) from PalmMaster where Stts=1"), [Is].EqualTo(0))
        Assert.That(main.IsDisposed, [Is].True)
        Assert.That(checkCdForm.IsDisposed AndAlso loadingForm.IsDisposed, [Is].True)
        ' A later Start must build a new, visible main window instead of reusing the disposed one.
        Dim again = Harness.Start()
        Assert.That(again, [Is].Not.SameAs(main))
        Assert.That(again.Visible, [Is].True)
    End Sub
End Class
