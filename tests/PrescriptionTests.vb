' Drives the prescription forms through their controls and keys inside Ui.Run, then checks the
' message texts, database rows and printed report data they leave behind. Each test first calls
' Db.Ready, then Arrange inserts a doctor, patient and catalogue medicine named after a tag unique
' to that test, so queries filtered by those ids see only its own rows. OpenAddPrescription, Pick,
' Reveal and AddCatalogued do the same clicks and keys a user would to reach a patient and
' medicines. Printed reads back which report the Print window holds and the DataTable given to it.
' Tests that print set bp_top to "0" before the run and put the saved value back afterwards.
Imports billing1

''' <summary>
''' Prescription jobs: AddPrescription, PrescriptionEntry (eye), frmMedicineAdd, and the suggestion
''' master and patient entry reached from AddPrescription.
''' </summary>
Public Class PrescriptionTests
    ''' <summary>
    ''' Non-public instance members: used both for the report table's private Data field and for the
    ''' designer-hidden click handlers.
    ''' </summary>
    Private Const Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' Must match the shown message exactly, including the Environment.NewLine break between the
    ''' two parts.
    ''' </summary>
    Private Shared ReadOnly Saved As String = "Success ! " & Environment.NewLine & "Changes has been saved sucessfully."


    ''' <summary>Brings the tab page holding c to the front, as the user does before using c.</summary>
    Private Shared Sub Reveal(c As Control)
        ' Walks outward through every parent, selecting each TabPage in its TabControl, so a
        ' control on nested tabs ends up visible; the loop ends when Parent is Nothing.
        While c IsNot Nothing
            If TypeOf c Is TabPage Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        End While
    End Sub

    ''' <summary>Picks the list item whose text is id with the Enter key.</summary>
    Private Shared Sub Pick(list As ListView, id As String)
        ' First throws when no item has this text, so a patient or medicine the search failed to
        ' list fails the test here; with duplicates only the first is used.
        Dim item = list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = id)
        ' Clearing first leaves the wanted item as the only selection when the Enter handler reads
        ' it.
        list.SelectedItems.Clear()
        item.Selected = True
        Press(list, Keys.Enter)
    End Sub

    ''' <summary>The report in the Print window and the rows it was given.</summary>
    Private Shared Function Printed() As (name As String, rows As DataTable)
        ' The Print window's viewer holds a ReportDocument; only its first database table is
        ' inspected.
        Dim report = CType(Forms.Print.crv.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        Dim table = report.Database.Tables(0)
        ' The report's type name tells which report was loaded, e.g. "prescr_new"; the rows come
        ' from the table's non-public Data field read by reflection.
        Return (report.GetType().Name, CType(table.GetType().GetField("Data", Flags).GetValue(table), DataTable))
    End Function

    Private Shared Function Lines(sql As String) As String()
        ' Flattens each row by joining its values with "|", so an empty or null column gives an
        ' empty segment, e.g. Zorpanew, 1, empty freq, 0, 0, 0 becomes "Zorpanew|1||0|0|0".
        Return Db.Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>A doctor, a patient and a catalogue medicine of the test's own, named by a distinctive tag.</summary>
    Private Shared Function Arrange(tag As String) As (doc As String, pat As String, med As String)
        ' Returns the three new ids as text, used both in SQL strings and, through CInt, as doctor
        ' values. The tag produces the names later searched for and asserted, e.g. "Dr Lasto" and
        ' "Prinzo Pat". The medicine's dose 500, freq BD and timings 1/0/1 are the values expected
        ' on saved catalogue lines.
        Return (NewId("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('Dr " & tag & "','Gen','MD','R',0,0,0)"),
                NewId("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values ('2024-01-01','9','" & tag & " Pat','9812','Female',41,'Street " & tag & "','','1900-01-01','','','','','Y','','','','')"),
                NewId("insert into tblmeddb (med,com,dose,unit,mor,aft,eve,freq,intake,duration) values ('" & tag & "cin','" & tag & " comp','500','mg','1','0','1','BD','After food','5 days')"))
    End Function

    ''' <summary>
    ''' AddPrescription opened afresh from the menu (its doctor list is read on load), cleared (New), with the patient
    ''' picked from the search list.
    ''' </summary>
    Private Shared Function OpenAddPrescription(tag As String, pat As String) As AddPrescription
        ' Closing a visible instance makes the menu click load the form again, so the doctor
        ' inserted by this test's Arrange appears in cmbdoctor.
        If Forms.AddPrescription.Visible Then Forms.AddPrescription.Close()
        Forms.MDIParent1.mnuaddprescription.PerformClick()
        Dim f = Forms.AddPrescription
        ' New clears fields and grid left by an earlier test before a patient is chosen.
        f.btnnew.PerformClick()
        ' Typing the tag fills lstpatient with matches, which Pick then selects from.
        f.txtname.Text = tag
        Pick(f.lstpatient, pat)
        Return f
    End Function

    ''' <summary>A catalogue medicine picked from the medicine search and added to the grid.</summary>
    Private Shared Sub AddCatalogued(f As AddPrescription, search As String, id As String)
        ' The add button sits on a tab page, so that tab is brought forward first.
        Reveal(f.btnadd)
        ' The search text fills lstproduct; Pick then chooses the catalogue entry by its id.
        f.txtmedicine.Text = search
        Pick(f.lstproduct, id)
        f.btnadd.PerformClick()
    End Sub

    <Fact>
    Public Sub AddPrescriptionSavesAndEditsAPrescriptionWithMedicines()
        Db.Ready()
        Dim a = Arrange("Zorpa")
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Zorpa", a.pat)
                   ' SelectedValue is an integer doctor id, while Arrange returns text, hence
                   ' CInt.
                   f.cmbdoctor.SelectedValue = CInt(a.doc)
                   f.txt1.Text = "zorpa history"
                   f.txt6.Text = "zorpa diagnosis"
                   AddCatalogued(f, "Zorpacin", a.med)
                   ' A medicine typed without choosing a catalogue entry; the count query below
                   ' expects the save to add it to tblmeddb exactly once.
                   f.txtmedicine.Text = "Zorpanew"
                   f.txtdosage.Text = "1"
                   f.btnadd.PerformClick()
                   f.btnsave.PerformClick()
               End Sub)
        Assert.Equal({Saved}, Ui.Messages)
        Dim h = Db.Query("select preid,txt1,txt6,doctorid,rdate from tblprescription_new where patientid=" & a.pat)
        Assert.Equal(1, h.Rows.Count)
        Assert.Equal({"zorpa history", "zorpa diagnosis", a.doc}, {h.Rows(0)("txt1"), h.Rows(0)("txt6"), h.Rows(0)("doctorid").ToString})
        ' Only the date part is compared, since rdate may carry a time.
        Assert.Equal(Today, CDate(h.Rows(0)("rdate")).Date)
        Dim preid = h.Rows(0)("preid").ToString
        ' The catalogue line carries the catalogue's dose, freq and timings and is stored in upper
        ' case; the typed line keeps its case, with dose 1, no freq and zero timings.
        Assert.Equal({"ZORPACIN|500|BD|1|0|1", "Zorpanew|1||0|0|0"}, Lines("select med,dose,freq,mor,aft,eve from tblpremed where headerid=" & preid & " order by id"))
        Assert.Equal("1", ScalarText("select count(*) from tblmeddb where med='Zorpanew'"))
        ' The form stays open after saving and shows the saved preid, so this second save edits
        ' the same prescription.
        Ui.Run(Sub()
                   Dim f = Forms.AddPrescription
                   Assert.Equal(preid, f.txtheaderid.Text)
                   f.txt1.Text = "zorpa history 2"
                   ' Per the assertions below, this cell click removes the second grid line
                   ' (Zorpanew), leaving only ZORPACIN.
                   ClickCell(f.dgv, 0, 1)
                   f.btnsave.PerformClick()
               End Sub)
        Assert.Equal({Saved}, Ui.Messages)
        Assert.Equal("zorpa history 2", ScalarText("select txt1 from tblprescription_new where preid=" & preid))
        Assert.Equal({"ZORPACIN"}, Lines("select med from tblpremed where headerid=" & preid))
        ' Still one row: the second save updated rather than inserted.
        Assert.Equal("1", ScalarText("select count(*) from tblprescription_new where patientid=" & a.pat))
    End Sub

    <Fact>
    Public Sub AddPrescriptionPrintsFullDetailsAndMedicinesOnly()
        Db.Ready()
        Dim a = Arrange("Prinzo")
        ' Collects, in print order, each report's name and rows.
        Dim reports As New List(Of (name As String, rows As DataTable))
        ' The letter-head space the full print reads (database_setup's "top"); Mono's settings file keeps unchanged
        ' values as empty text once the program has saved its settings.
        Dim top = billing1.My.MySettings.Default.bp_top
        billing1.My.MySettings.Default.bp_top = "0"
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Prinzo", a.pat)
                   f.cmbdoctor.SelectedValue = CInt(a.doc)
                   f.txt5.Text = "prinzo complaint"
                   AddCatalogued(f, "Prinzocin", a.med)
                   ' The full print; it saves first, hence one Saved message for each of the three
                   ' prints.
                   f.Button6.PerformClick()
                   reports.Add(Printed())
                   ' Print Details Only and Print Medicine Only are hidden in the designer: their handlers, as a click runs them.
                   For Each handler In {"Button1_Click", "Button2_Click"}
                       ' Called with the form as sender and EventArgs.Empty, as a click would pass
                       ' them.
                       GetType(AddPrescription).GetMethod(handler, Flags).Invoke(f, {f, EventArgs.Empty})
                       reports.Add(Printed())
                   Next
                   Assert.True(Forms.Print.Visible)
               End Sub)
        billing1.My.MySettings.Default.bp_top = top
        Assert.Equal({Saved, Saved, Saved}, Ui.Messages)
        ' Full print, details only and medicine only load three different reports in this order.
        Assert.Equal({"prescr_new", "prescr_part1", "prescr_part2"}, reports.Select(Function(r) r.name))
        Dim preid = ScalarText("select preid from tblprescription_new where patientid=" & a.pat)
        For Each r In reports
            Assert.Equal(1, r.rows.Rows.Count)
            ' Every report gets the same single joined row: header preid, patient name,
            ' upper-cased medicine and complaint.
            Assert.Equal({preid, "Prinzo Pat", "PRINZOCIN", "prinzo complaint"}, {r.rows.Rows(0)("preid").ToString, r.rows.Rows(0)("name"), r.rows.Rows(0)("med"), r.rows.Rows(0)("txt5")})
        Next
        ' Three saves but one row: each print after the first updated the prescription.
        Assert.Equal("1", ScalarText("select count(*) from tblprescription_new where patientid=" & a.pat))
    End Sub

    <Fact>
    Public Sub AddPrescriptionCopiesTheLastPrescription()
        Db.Ready()
        Dim a = Arrange("Lasto")
        ' Only this second fixture's medicine is used, to tell the older prescription from the
        ' newer.
        Dim older = Arrange("Lastolder")
        ' Each tuple is history text, medicine id, search text; the older one is saved first, so
        ' it gets the lower preid.
        For Each p In {("lasto old", older.med, "Lastoldercin"), ("lasto new", a.med, "Lastocin")}
            Ui.Run(Sub()
                       ' Reopening and pressing New each time makes every save insert its own
                       ' prescription.
                       Dim f = OpenAddPrescription("Lasto Pat", a.pat)
                       f.cmbdoctor.SelectedValue = CInt(a.doc)
                       f.txt1.Text = p.Item1
                       AddCatalogued(f, p.Item3, p.Item2)
                       f.btnsave.PerformClick()
                   End Sub)
        Next
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Lasto Pat", a.pat)
                   ' This link loads the patient's latest prescription: its history, doctor and
                   ' medicines come from "lasto new", not "lasto old".
                   ClickLink(f.LinkLabel8)
                   Assert.Equal("lasto new", f.txt1.Text)
                   Assert.Equal("Dr Lasto", f.cmbdoctor.Text)
                   Assert.Equal({"LASTOCIN"}, f.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("medicine").Value.ToString))
                   Assert.Equal("Update (Ctrl + S)", f.btnsave.Text)
                   f.btnsave.PerformClick()
               End Sub)
        Assert.Equal({Saved}, Ui.Messages)
        ' Newest first: the saved copy adds a third row alongside the two originals.
        Assert.Equal({"lasto new", "lasto new", "lasto old"}, Lines("select txt1 from tblprescription_new where patientid=" & a.pat & " order by preid desc"))
    End Sub

    <Fact>
    Public Sub AddPrescriptionSuggestionPhrasesFromTheLinksAndTheMaster()
        Db.Ready()
        Dim a = Arrange("Sugo")
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Sugo", a.pat)
                   Reveal(f.txtadvice)
                   f.txtadvice.Text = "sugo rest"
                   ' The advice suggestion grid stays hidden until the link is clicked.
                   Assert.False(f.dgvadvice.Visible)
                   ClickLink(f.LinkLabel7)
                   Assert.True(f.dgvadvice.Visible)
                   ' Column 5 of a suggestion row picks that phrase; at this point only "sugo
                   ' rest" matches.
                   ClickCell(f.dgvadvice, 5, 0)
                   ' Button5 opens the suggestion master, where a new Advice phrase is saved.
                   f.Button5.PerformClick()
                   Dim m = Forms.frmpresc_sugg_master
                   m.cmbstype.Text = "Advice"
                   m.txtsuggestion.Text = "sugo fluids"
                   m.btnsave.PerformClick()
                   f.txtadvice.Text = "sugo"
                   ' Retyping "sugo" refreshes the grid, now matching both phrases.
                   Assert.Equal(2, f.dgvadvice.Rows.Count)
                   ClickCell(f.dgvadvice, 5, 1)
                   ' Picked phrases are appended to txt4 with a comma and two spaces between them.
                   Assert.Equal("sugo rest,  sugo fluids", f.txt4.Text)
                   Reveal(f.txthistory)
                   f.txthistory.Text = "sugo"
                   ' Typing alone does not show the history grid; only its link does.
                   Assert.False(f.dgvhistory.Visible)
                   m.Close()
               End Sub)
        ' Only the master's save shows a message, yet the final query expects "sugo rest" stored
        ' before "sugo fluids".
        Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
        Assert.Equal({"Advice|sugo rest", "Advice|sugo fluids"}, Lines("select stype,suggestion from tblpresc_suggest where suggestion like 'sugo%' order by sid"))
    End Sub

    <Fact>
    Public Sub AddPrescriptionOpensThePatientForEditing()
        Db.Ready()
        Dim a = Arrange("Edpat")
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Edpat", a.pat)
                   ' This link opens the patient entry form filled with the picked patient.
                   ClickLink(f.LinkLabel1)
                   Dim p = Forms.newpatiententry
                   Assert.Equal("Edpat Pat", p.txtname.Text)
                   p.txtaddress.Text = "New Street Edpat"
                   p.btnsave.PerformClick()
                   ' Saving closes and disposes the patient form without any message.
                   Assert.True(p.IsDisposed)
               End Sub)
        Assert.Empty(Ui.Messages)
        Assert.Equal("New Street Edpat", ScalarText("select adress from tblpatient where id=" & a.pat))
    End Sub

    <Fact>
    Public Sub AddPrescriptionRefusesWithoutPatientDoctorOrMedicineAndReordersLines()
        Db.Ready()
        Dim a = Arrange("Rulo")
        Ui.Run(Sub()
                   ' Opened directly without picking a patient, so both the save and the add that
                   ' follow are refused.
                   Forms.MDIParent1.mnuaddprescription.PerformClick()
                   Dim f = Forms.AddPrescription
                   f.btnnew.PerformClick()
                   f.btnsave.PerformClick()
                   Reveal(f.btnadd)
                   f.btnadd.PerformClick()
               End Sub)
        ' The refusals come in click order: save without a patient, then add with no medicine.
        Assert.Equal({"Patient Deatils Not Found..", "Not Product Found.."}, Ui.Messages)
        Ui.Run(Sub()
                   Dim f = OpenAddPrescription("Rulo", a.pat)
                   ' Index -1 clears the doctor, so the save fails with a message and stores no
                   ' row.
                   f.cmbdoctor.SelectedIndex = -1
                   f.btnsave.PerformClick()
               End Sub)
        Assert.StartsWith("Data Not Saved..,", Assert.Single(Ui.Messages))
        Assert.Equal("0", ScalarText("select count(*) from tblprescription_new where patientid=" & a.pat))
        Ui.Run(Sub()
                   Dim f = Forms.AddPrescription
                   Reveal(f.btnadd)
                   ' Emptying the grid leaves exactly the three lines added below.
                   f.dgv.Rows.Clear()
                   For Each m In {"RuloA", "RuloB", "RuloC"}
                       f.txtmedicine.Text = m
                       f.btnadd.PerformClick()
                   Next
                   ' Trace: A, B, C; Button3 on C gives A, C, B; Button4 on row 0 (A) gives C, A,
                   ' B, so Button3 moves a line up and Button4 moves it down.
                   f.dgv.CurrentCell = f.dgv.Rows(2).Cells("medicine")
                   f.Button3.PerformClick()
                   f.dgv.CurrentCell = f.dgv.Rows(0).Cells("medicine")
                   f.Button4.PerformClick()
                   Assert.Equal({"RuloC", "RuloA", "RuloB"}, f.dgv.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells("medicine").Value.ToString).ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub EyePrescriptionSavesEditsAndPrints()
        Db.Ready()
        Dim a = Arrange("Okulo")
        ' The eye form keys its tblpremed lines by tblprescription.id, AddPrescription by tblprescription_new.preid: lines
        ' under the same number belong to both. The test reads only the lines it wrote and removes them at its end.
        Dim before = ScalarText("select isnull(max(id),0) from tblpremed")
        Dim top = billing1.My.MySettings.Default.bp_top
        billing1.My.MySettings.Default.bp_top = "0"
        Ui.Run(Sub()
                   Forms.MDIParent1.mnuprescriptionentry.PerformClick()
                   Dim f = Forms.PrescriptionEntry
                   f.txtname.Text = "Okulo"
                   Pick(f.lstpatient, a.pat)
                   f.txtcomplaints.Text = "okulo redness"
                   f.txtmedicine.Text = "Okulocin"
                   Pick(f.lstproduct, a.med)
                   f.btnadd.PerformClick()
                   f.txtmedicine.Text = "Okulodrop"
                   f.btnadd.PerformClick()
                   f.dgv.CurrentCell = f.dgv.Rows(0).Cells("medicine")
                   ' Moving Okulocin down stores Okulodrop first, as the line query below expects.
                   f.Button4.PerformClick()
                   f.btnsave.PerformClick()
               End Sub)
        Assert.Equal({Saved}, Ui.Messages)
        Dim id = ScalarText("select id from tblprescription where patient_id=" & a.pat)
        Assert.Equal("okulo redness", ScalarText("select complaints from tblprescription where id=" & id))
        ' Only lines newer than the recorded maximum id are read.
        Assert.Equal({"Okulodrop||0|0", "OKULOCIN|500|1|1"}, Lines("select med,dose,mor,eve from tblpremed where headerid=" & id & " and id>" & before & " order by id"))
        Assert.Equal("1", ScalarText("select count(*) from tblmeddb where med='Okulodrop'"))
        Ui.Run(Sub()
                   Dim f = Forms.PrescriptionEntry
                   f.txtcomplaints.Text = "okulo itching"
                   ' Removes the second line (Okulocin), leaving only Okulodrop after the save.
                   ClickCell(f.dgv, 0, 1)
                   ' Print Medicine Only is hidden in the designer; Ctrl+M reaches it.
                   f.CheckBox1.Checked = True
                   Press(f, Keys.Control Or Keys.M)
                   Assert.True(Forms.Print.Visible)
                   ' Hiding the window makes the later visibility check depend only on Button1.
                   Forms.Print.Hide()
                   f.CheckBox1.Checked = False
                   ' With CheckBox1 cleared this still saves (the second Saved message), but the
                   ' Print window stays hidden.
                   f.Button1.PerformClick()
                   Assert.False(Forms.Print.Visible)
               End Sub)
        billing1.My.MySettings.Default.bp_top = top
        Assert.Equal({Saved, Saved}, Ui.Messages)
        Assert.Equal("okulo itching", ScalarText("select complaints from tblprescription where id=" & id))
        Assert.Equal({"Okulodrop"}, Lines("select med from tblpremed where headerid=" & id))
        Assert.Equal("1", ScalarText("select count(*) from tblprescription where patient_id=" & a.pat))
        ' Removes the lines this test added, so later runs reading this headerid do not see them.
        Db.Query("delete from tblpremed where headerid=" & id & " and id>" & before)
    End Sub

    <Fact>
    Public Sub EyePrescriptionKeysRefusalsAndNew()
        Db.Ready()
        Dim a = Arrange("Okey")
        Dim before = ScalarText("select isnull(max(id),0) from tblpremed")
        Ui.Run(Sub()
                   Forms.MDIParent1.mnuprescriptionentry.PerformClick()
                   Dim f = Forms.PrescriptionEntry
                   ' Ctrl+N clears the header id, as New does.
                   Press(f, Keys.Control Or Keys.N)
                   Assert.Equal("", f.txtheaderid.Text)
                   ' Ctrl+S with no patient, then Add with no medicine, give the first two
                   ' refusals.
                   Press(f, Keys.Control Or Keys.S)
                   f.btnadd.PerformClick()
                   f.txtname.Text = "Okey"
                   Pick(f.lstpatient, a.pat)
                   f.txtcomplaints.Text = "okey pain"
                   Press(f, Keys.Control Or Keys.S)
                   ' A successful Ctrl+S fills the header id with the new prescription's id.
                   Assert.NotEqual("", f.txtheaderid.Text)
                   f.btnnew.PerformClick()
                   Assert.Equal({"", "", "Save (Ctrl + S)"}, {f.txtheaderid.Text, f.txtcomplaints.Text, f.btnsave.Text})
                   ' The close question is answered with its default here, and the form stays
                   ' open.
                   Press(f, Keys.Escape)
                   Assert.True(f.Visible)
                   ' Answering Yes to the second close question hides the form.
                   Ui.Answer = DialogResult.Yes
                   Press(f, Keys.Escape)
                   Assert.False(f.Visible)
               End Sub)
        Assert.Equal({"Patient Deatils Not Found..", "Not Product Found..", Saved, "Do You Want Close", "Do You Want Close"}, Ui.Messages)
        Dim id = ScalarText("select id from tblprescription where patient_id=" & a.pat)
        Assert.Equal("okey pain", ScalarText("select complaints from tblprescription where id=" & id))
        ' New leaves one blank medicine line in the grid, and Save stores it.
        Assert.Equal({"|"}, Lines("select med,dose from tblpremed where headerid=" & id & " and id>" & before))
        ' Cleans up this test's blank medicine line.
        Db.Query("delete from tblpremed where headerid=" & id & " and id>" & before)
    End Sub

    <Fact>
    Public Sub MedicineAddSavesAndEditsACatalogueMedicine()
        Db.Ready()
        Ui.Run(Sub()
                   Forms.MDIParent1.mnumedicineadd.PerformClick()
                   Dim f = Forms.frmMedicineAdd
                   f.txtmedicine.Text = "Medaddol"
                   f.txtcomposition.Text = "medaddol comp"
                   f.txtdosage.Text = "250"
                   f.cbmor.Checked = True
                   f.cmbfreq.Text = "OD"
                   ' Button3 saves a new catalogue medicine and clears the fields.
                   f.Button3.PerformClick()
                   Assert.Equal("", f.txtmedicine.Text)
               End Sub)
        Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
        Dim id = ScalarText("select id from tblmeddb where med='Medaddol'")
        ' The checkboxes are stored as 1/0 flags: mor checked gives 1, eve unchecked gives 0.
        Assert.Equal({"medaddol comp|250|1|0|OD"}, Lines("select com,dose,mor,eve,freq from tblmeddb where id=" & id))
        Ui.Run(Sub()
                   Dim f = Forms.frmMedicineAdd
                   ' Loads the stored record by id into the fields, so the next Button3 updates
                   ' it.
                   f.PP_Filldetails(id)
                   Assert.Equal({"Medaddol", "250", "Checked"}, {f.txtmedicine.Text, f.txtdosage.Text, f.cbmor.CheckState.ToString})
                   f.txtdosage.Text = "125"
                   f.cbeve.Checked = True
                   f.Button3.PerformClick()
                   ' Button2 clears the form, emptying txtmid.
                   f.Button2.PerformClick()
                   Assert.Equal("", f.txtmid.Text)
                   ' Button1 closes the form.
                   f.Button1.PerformClick()
                   Assert.False(f.Visible)
               End Sub)
        Assert.Equal({"Data Updated Successfully"}, Ui.Messages)
        ' The update changed the dose and eve flag on the same id.
        Assert.Equal({"Medaddol|125|1|1"}, Lines("select med,dose,mor,eve from tblmeddb where id=" & id))
    End Sub
End Class
