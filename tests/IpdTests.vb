Imports billing1

''' <summary>
''' IPD (issue 10): admissions (addnewipd, the hub ipdupdate, docmaster), the two IPD lists, charges with TPA
''' rates, receipts, refunds, medication orders, the discharge ticket and summary, ipdupdate's prints and the
''' IPD TPA rate master. The screens' date pickers show dd-MM-yyyy and the code reads them back with CDate, as
''' on the Indian machines the program is written for, so each step runs under the en-IN culture.
''' </summary>
Public Class IpdTests
    Private Shared ReadOnly Property Forms As billing1.My.MyProject.MyForms
        Get
            Return billing1.My.MyProject.Forms
        End Get
    End Property
    Private Shared ReadOnly Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private Shared count As Integer

    ''' <summary>Ui.Run under the en-IN culture.</summary>
    Private Shared Sub Run(action As Action)
        Ui.Run(Sub()
                   Dim old = Threading.Thread.CurrentThread.CurrentCulture
                   Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-IN")
                   Try
                       action()
                   Finally
                       Threading.Thread.CurrentThread.CurrentCulture = old
                   End Try
               End Sub)
    End Sub

    Private Shared Function Insert(sql As String) As Integer
        Return CInt(Db.Query(sql & " select scope_identity()").Rows(0)(0))
    End Function

    Private Shared Function Scalar(sql As String) As Object
        Dim dt = Db.Query(sql)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    Private Shared Sub Press(c As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Flags).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Focus entering or leaving a control (its Enter or Leave handlers run).</summary>
    Private Shared Sub Focus(c As Control, Optional leave As Boolean = False)
        GetType(Control).GetMethod(If(leave, "OnLeave", "OnEnter"), Flags).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub ClickCell(g As DataGridView, col As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", Flags).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    Private Shared Sub ClickLink(l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", Flags).Invoke(l, {New LinkLabelLinkClickedEventArgs(l.Links(0))})
    End Sub

    ''' <summary>Picks the list item whose text or sub-item text equals the given text and presses Enter on it.</summary>
    Private Shared Sub PickByEnter(l As ListView, text As String)
        Assert.True(l.Visible, l.Name & " is not shown")
        l.CreateControl()
        Dim item = l.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text))
        item.Selected = True
        item.Focused = True
        Press(l, Keys.Enter)
    End Sub

    ''' <summary>Db.Ready, then the IPD module a licence naming "ipd_full" enables (what login.get_firm does).</summary>
    Private Shared Sub Ready()
        Db.Ready()
        Ui.Run(Sub()
                   Forms.MDIParent1.menu_ipd.Enabled = True
                   Forms.frmBG.GroupBox3.Enabled = True
               End Sub)
    End Sub

    ''' <summary>The masters an admission needs (no form of the program keeps them), each named with a tag.</summary>
    Private Class Masters
        Public Tag, Mobile As String
        Public Tpa, Doctor, Referrer, Ward, Bed, Category, Head, Patient As Integer
        Public Sub New()
            count += 1
            Tag = Now.ToString("HHmmss") & count
            Mobile = "97" & Tag.PadLeft(8, "0"c)
            Tpa = Insert("insert into tbltpacompany (tpaname) values ('TPA " & Tag & "')")
            Doctor = Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('Dr " & Tag & "','Surgery','MS','R1',0,0,0)")
            Referrer = Insert("insert into tbldoctor (docname,docaddress,doccontact) values ('Ref " & Tag & "','Town','9000000000')")
            Ward = Insert("insert into tblward (wname) values ('W" & Tag & "')")
            Bed = Insert("insert into tblbed (wid,bname) values (" & Ward & ",'B" & Tag & "')")
            Category = Insert("insert into tblipdheadcategory (ihcname,ihcsort) values ('Room " & Tag & "',1)")
            Head = Insert("insert into tblipdhead (ihname,ihrate,ihunit,ihcid,ihcode) values ('Bed " & Tag & "',1000,'Day'," & Category & ",'H-" & Tag & "')")
            Patient = Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress,father,dob,occupation,marital,religion,title,dmy,aadhar,f1,f2,f3) values ('2026-01-02','" & Right(Tag, 5) & "','IPD " & Tag & "','" & Mobile & "','Male',45,'Street " & Tag & "','F','1980-01-01','','','','Mr','Y','','','','')")
        End Sub

        ''' <summary>An admission written as addnewipd writes it, for the tests of the screens that follow it.</summary>
        Public Function Admit(Optional admitted As String = "2026-12-01 10:00:00") As Integer
            Return Insert("insert into tblIPD_Header values (1,getdate(),'X" & Tag & "'," & Patient & ",'" & admitted & "','No','0','0','0','0','1900-01-01'," & Doctor & "," & Referrer & ",'','MRD'," & Ward & "," & Bed & "," & Tpa & ",'','Area','L1','2026-12-01','No')")
        End Function
    End Class

    <Fact>
    Public Sub AdmissionOpensTheHubEditsAndAddsAReferringDoctor()
        Ready()
        Dim m As New Masters
        Dim id As Integer
        Run(Sub()
                Forms.MDIParent1.mnunewipd.PerformClick()
                Dim f = Forms.addnewipd
                f.btnnew.PerformClick()
                f.TextBox2.Text = m.Mobile
                PickByEnter(f.lstproduct, CStr(m.Patient))
                Assert.Equal("IPD " & m.Tag, f.txtname.Text)
                f.cmbdoctor.SelectedValue = m.Doctor
                f.cmbrefby.SelectedValue = m.Referrer
                f.cmbmlc.Text = "No"
                f.cmbward.SelectedValue = m.Ward
                Focus(f.cmbward, leave:=True)
                f.cmbbed.SelectedValue = m.Bed
                f.cmbtpa.SelectedValue = m.Tpa
                f.txtarea.Text = "Area " & m.Tag
                f.btnsave.PerformClick()
                Assert.Empty(Ui.Messages)
                Dim hub = Forms.ipdupdate
                Assert.True(hub.Visible)
                id = CInt(hub.txtid.Text)
                Assert.Equal("IPD " & m.Tag, hub.txtname.Text)
                Assert.Equal("W" & m.Tag, hub.txtward.Text)
                Assert.Equal(CStr(m.Tpa), hub.txttpaid.Text)
                Assert.StartsWith("IPD" & CInt(Now.ToString("yy")) & "/", hub.txtsn.Text)
                Assert.Equal("No", hub.txtdischarge.Text)
            End Sub)
        Dim h = Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows(0)
        Assert.Equal(m.Patient, CInt(h("patient_id")))
        Assert.Equal(CStr(m.Doctor), CStr(h("kp")))
        Assert.Equal(m.Referrer, CInt(h("refby")))
        Assert.Equal(CStr(m.Bed), CStr(h("bed")))
        Assert.Equal("Area " & m.Tag, CStr(h("area")))
        Assert.Equal(Today, CDate(h("admit")).Date)
        Assert.Equal(1, Db.Query("select * from tbluserlog where levent='IPD_ENTRY_" & CStr(h("SN")) & "'").Rows.Count)

        'Edit the admission from the hub, then add a referring doctor through the "Add" link.
        Run(Sub()
                Forms.ipdupdate.btnedit.PerformClick()
                Dim f = Forms.addnewipd
                Assert.Equal(CStr(id), f.txtid.Text)
                Assert.Equal("Update", f.btnsave.Text)
                Assert.Equal("Ref " & m.Tag, f.cmbrefby.Text)
                Assert.Equal(m.Tpa, CInt(f.cmbtpa.SelectedValue))
                f.txtarea.Text = "Moved " & m.Tag
                f.btnsave.PerformClick()
                Assert.Equal({"Data Updated Successfully"}, Ui.Messages)
                ClickLink(f.LinkLabel1)
                Dim d = Forms.docmaster
                Assert.True(d.Visible)
                d.txtname.Text = "NewRef " & m.Tag
                d.txtcontact.Text = "9111111111"
                d.btnsave.PerformClick()
                d.Close()
                f.Close()
            End Sub)
        h = Db.Query("select * from tblIPD_Header where IPD_ID=" & id).Rows(0)
        Assert.Equal("Moved " & m.Tag, CStr(h("area")))
        Assert.Equal(m.Patient, CInt(h("patient_id")))
        Assert.Equal(1, Db.Query("select * from tbldoctor where docname='NewRef " & m.Tag & "'").Rows.Count)
    End Sub
End Class
