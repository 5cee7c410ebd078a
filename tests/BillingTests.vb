Imports billing1

''' <summary>
''' Test billing (frmSalesInvoiceEntry) with its payments, TPA test rates (frmtparatetest), OT billing,
''' the eye day-care discharge (DischargeEntry) and vouchers (frmvoucher, accounts from frmaccountmaster).
''' </summary>
Public Class BillingTests
    ''' <summary>The program's forms of the UI thread (each thread has its own).</summary>
    Private Shared ReadOnly Property Forms As billing1.My.MyProject.MyForms
        Get
            Return billing1.My.MyProject.Forms
        End Get
    End Property
    Private Shared ReadOnly Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>Inserts a row and gives back its identity.</summary>
    Private Shared Function Insert(sql As String) As Integer
        Return CInt(Db.Query(sql & " select scope_identity()").Rows(0)(0))
    End Function

    Private Shared Function Scalar(sql As String) As Object
        Dim dt = Db.Query(sql)
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0))
    End Function

    ''' <summary>A key pressed in a control, as the user presses it (its KeyDown handlers run).</summary>
    Private Shared Sub Press(c As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", Flags).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Focus entering or leaving a control (its Enter or Leave handlers run).</summary>
    Private Shared Sub Focus(c As Control, Optional leave As Boolean = False)
        GetType(Control).GetMethod(If(leave, "OnLeave", "OnEnter"), Flags).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>A click on a grid cell (its CellClick handlers run).</summary>
    Private Shared Sub ClickCell(g As DataGridView, col As Integer, row As Integer)
        GetType(DataGridView).GetMethod("OnCellClick", Flags).Invoke(g, {New DataGridViewCellEventArgs(col, row)})
    End Sub

    ''' <summary>Picks the list item whose sub-item text equals the given text and presses Enter on it.</summary>
    Private Shared Sub PickByEnter(l As ListView, text As String)
        Assert.True(l.Visible, l.Name & " is not shown")
        l.CreateControl()
        Dim item = l.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Any(Function(s) s.Text = text))
        item.Selected = True
        item.Focused = True
        Press(l, Keys.Enter)
    End Sub

    ''' <summary>
    ''' Db.Ready, then the modules a licence naming "test_billing" and "ipd_full" enables: what login.get_firm
    ''' does for such a licence, which the tests can't hold.
    ''' </summary>
    Private Shared Sub Ready()
        Db.Ready()
        Ui.Run(Sub()
                   Forms.MDIParent1.menu_testbilling.Enabled = True
                   Forms.frmBG.GroupBox2.Enabled = True
                   Forms.MDIParent1.menu_ipd.Enabled = True
                   Forms.frmBG.GroupBox3.Enabled = True
               End Sub)
    End Sub

    ''' <summary>A TPA, a test category, a test with its rate, a doctor and a patient for test billing.</summary>
    Private Class LabRows
        Public Tpa, Other, Category, Test, Doctor, Patient As Integer
        Public Sub New(tag As String)
            Tpa = Insert("insert into tbltpacompany (tpaname) values ('TPA " & tag & "')")
            Other = Insert("insert into tbltpacompany (tpaname) values ('Cash " & tag & "')")
            Category = Insert("insert into tblparticular_category (pcname) values ('Haem " & tag & "')")
            Test = Insert("insert into tblparticular (name,rate,unit,category) values ('CBC " & tag & "',250,'Nos'," & Category & ")")
            Doctor = Insert("insert into tblhospital_doctors (hdname,department,degree,docregno,reg,opd,emerg) values ('Dr " & tag & "','Path','MD','R',0,0,0)")
            Patient = Insert("insert into tblpatient (edate,pid,name,mobile,gender,age,adress) values ('2024-01-02','" & Right(tag, 5) & "','Pat " & tag & "','98" & tag & "','Male',40,'Street " & tag & "')")
            Db.Query("insert into tbltparate_test (tpaid,testid,trate,tcode) values (" & Tpa & "," & Test & ",180,'TC-" & tag & "')")
        End Sub
    End Class

    ''' <summary>Opens test billing, finds the patient and the doctor, and adds qty of the test under the TPA.</summary>
    Private Shared Function NewInvoice(r As LabRows, tag As String, tpa As Integer, qty As String) As frmSalesInvoiceEntry
        Forms.MDIParent1.mnutestbilling.PerformClick()
        Dim f = Forms.frmSalesInvoiceEntry
        f.btnnew.PerformClick()
        f.TextBox2.Text = "98" & tag
        PickByEnter(f.lstproduct, CStr(r.Patient))
        f.txtdoctor.Text = "Dr " & tag
        PickByEnter(f.lstdoctor, CStr(r.Doctor))
        f.cmbtpa.SelectedValue = tpa
        Focus(f.txtproduct)
        f.txtproduct.Text = "CBC " & tag
        PickByEnter(f.lststudent, CStr(r.Test))
        f.txtqty.Text = qty
        f.btnadd.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub TestBillingSavesTheInvoiceTakesPaymentsAndPrints()
        Ready()
        Dim tag = "L" & Now.ToString("HHmmss")
        Dim r As New LabRows(tag)
        Dim invid As Integer
        Ui.Run(Sub()
                   Dim f = NewInvoice(r, tag, r.Tpa, "2")
                   Assert.Equal(CStr(r.Patient), f.txtpatientid.Text)
                   Assert.Equal("PAT " & UCase(tag), f.txtname.Text)
                   Assert.Equal(CStr(r.Doctor), f.txtdocid.Text)
                   Assert.Equal("360", f.txtsubtotal.Text)
                   f.btnsave.PerformClick()
                   Assert.Empty(Ui.Messages)
                   Assert.True(f.Panel2.Visible)
                   Assert.Equal("360", f.txttamount.Text)
                   invid = CInt(f.txtid.Text)
               End Sub)
        Dim h = Db.Query("select * from tblOPDInvoiceHeader where id=" & invid).Rows(0)
        Assert.StartsWith("T" & CInt(Now.ToString("yy")) & "/", CStr(h("invno")))
        Assert.Equal(r.Patient, CInt(h("clientid")))
        Assert.Equal(r.Doctor, CInt(h("f1")))
        Assert.Equal(r.Tpa, CInt(h("f3")))
        Assert.Equal(360D, CDec(h("total")))
        Dim d = Db.Query("select * from tblOPDInvoiceDetails where headerid=" & invid)
        Assert.Equal(1, d.Rows.Count)
        Assert.Equal(r.Category, CInt(d.Rows(0)("productid")))
        Assert.Equal("TC-" & tag, CStr(d.Rows(0)("description")))
        Assert.Equal({2D, 180D, 360D}, {CDec(d.Rows(0)("qty")), CDec(d.Rows(0)("price")), CDec(d.Rows(0)("amount"))})

        ' A payment, then its edit through the grid's Edit column.
        Ui.Run(Sub()
                   Dim f = Forms.frmSalesInvoiceEntry
                   f.txttamount.Text = "200"
                   f.txttmode.Text = "Cash"
                   f.txttremark.Text = "first " & tag
                   f.Button1.PerformClick()
                   Assert.Equal({"Data Saved Successfully"}, Ui.Messages)
                   Assert.Equal(1, f.dgvt.Rows.Count)
                   ClickCell(f.dgvt, 0, 0)
                   f.txttamount.Text = "250"
                   f.Button1.PerformClick()
                   Assert.Equal("Data Updated Successfully", Ui.Messages.Last())
                   Assert.Equal("250", f.txtpaidamount_main.Text)
               End Sub)
        Dim t = Db.Query("select * from tblOPDInvoicereceipt where headerid=" & invid)
        Assert.Equal(1, t.Rows.Count)
        Assert.Equal(250D, CDec(t.Rows(0)("tamount")))
        Assert.Equal(200D, CDec(Scalar("select paidamount from tblOPDInvoiceHeader where id=" & invid)))

        ' Save and print: the invoice is saved again (with the paid total) and shown in Print.
        Ui.Run(Sub()
                   Ui.Answer = DialogResult.Yes
                   Forms.frmSalesInvoiceEntry.Button4.PerformClick()
                   Assert.Equal({"Do you want print receipt ?"}, Ui.Messages)
                   Assert.True(Forms.Print.Visible)
                   Assert.Contains("CBC " & tag, Forms.Print.crv.Controls("txtpage").Text)
                   Forms.Print.Close()
               End Sub)
        Assert.Equal(250D, CDec(Scalar("select paidamount from tblOPDInvoiceHeader where id=" & invid)))
        Assert.Equal(1, Db.Query("select * from tblOPDInvoiceDetails where headerid=" & invid).Rows.Count)
    End Sub
End Class
