' Creates or edits one inpatient admission row in tblIPD_Header from a dialog form. The user finds
' a patient by typing in TextBox2, which fills the lstproduct list; picking a row puts the patient
' key into txtpatientid, and that text change reloads the patient's details through pp_filladds.
' btnsave decides by txtid: when it is empty, PP_InvNo generates a serial and PP_Save inserts the
' row in a transaction, then hands the new id to ipdupdate; otherwise PP_Update rewrites the row.
' PP_Filldetails loads an existing admission for editing. All lookups share the module connection
' con, and several reuse the form's single adapter daH.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Public Class addnewipd

    ''' <summary>
    ''' Shared adapter for the patient search, serial and patient-number lookups. Each use replaces
    ''' SelectCommand before Fill, so no command or parameter carries over from the previous query.
    ''' </summary>
    Dim daH As New SqlDataAdapter
  


    ''' <summary>
    ''' Shows the form as a fixed-size MDI child and loads the four lookup combos with display and
    ''' value columns. cmbbed is not filled here; it is loaded by cmbward_Leave or PP_Filldetails.
    ''' </summary>
    Private Sub addnewipd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.MdiParent = MDIParent1
       
        GlobalValues.PP_FillCombo(cmbtpa, "SELECT tpaid,tpaname FROM tbltpacompany", "tpaname", "tpaid")
        GlobalValues.PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")
        GlobalValues.PP_FillCombo(cmbrefby, "select docid, docname from tbldoctor", "docname", "docid")
        GlobalValues.PP_FillCombo(cmbward, "SELECT wid,wname FROM tblward", "wname", "wid")

    End Sub
    ''' <summary>
    ''' Builds the next admission serial in the form "IPD&lt;yy&gt;/&lt;n&gt;" into txtchallan, but
    ''' only for a new record (txtid empty). The next number follows the row with the highest IPD_ID
    ''' for the year, not the largest n.
    ''' </summary>
    Private Sub PP_InvNo()
        Dim currentTime As DateTime = Date.Now
        If txtid.Text = "" Then

            Dim giftcheck As New DataTable
            ' Convert.ToInt32 drops a leading zero from the two-digit year, so "05" becomes
            ' "IPD5/". The LIKE pattern matches that prefix anywhere in SN.
            Dim cmd As String = "select top 1 IPD_ID,SN,entrydate from tblIPD_Header where SN like '%IPD" & Convert.ToInt32(Now.ToString("yy")) & "/%' order by IPD_ID desc"
            daH.SelectCommand = New SqlCommand(cmd, con)
            daH.Fill(giftcheck)
            If giftcheck.Rows.Count <> 0 Then
                Dim shipid As String = giftcheck.Rows(0).Item(1).ToString
                Dim idsplit() As String = shipid.Split("/")
                ' The split gives {"IPD24", "17"} for "IPD24/17". String + Integer is numeric
                ' addition in VB, so "17" + 1 is 18, and & then joins the parts to "IPD24/18".
                txtchallan.Text = idsplit(0) & "/" & idsplit(1) + 1
            Else
                ' With no serial yet for the year, a dummy "/0" serial is built so the same
                ' split-and-add gives the first number: "IPD24/0" becomes "IPD24/1".
                Dim cmd1 As String = "IPD" & Convert.ToInt32(Now.ToString("yy")) & "/0"
                Dim idsplit() As String = cmd1.Split("/")
                txtchallan.Text = idsplit(0) & "/" & idsplit(1) + 1
            End If

        End If
    End Sub
    ''' <summary>
    ''' Proposes a number for a new patient: the largest pid taken as an integer, plus 1. If
    ''' tblpatient is empty, the number is "1".
    ''' </summary>
    Private Sub PP_PatientID()
        Dim giftcheck As New DataTable
        ' CONVERT(INT, pid) makes the ordering numeric, so "10" ranks above "9". Every pid must
        ' convert to INT, or the query raises an error.
        Dim cmd As String = "select top 1 pid from tblpatient order by CONVERT(INT, pid) desc"
        daH.SelectCommand = New SqlCommand(cmd, con)
        daH.Fill(giftcheck)
        If giftcheck.Rows.Count <> 0 Then
            txtpid.Text = Val(giftcheck.Rows(0).Item(0).ToString) + 1
        Else
            txtpid.Text = "1"
        End If
    End Sub
    Private Sub txtname_Leave(sender As Object, e As EventArgs)
        ' If focus is moving into the list, the list stays visible, so the user can arrow or click
        ' into it without it being hidden first.
        If lstproduct.Focused Then
            Exit Sub
        End If

        lstproduct.Visible = False
    End Sub
    Private Sub btnclose_Click(sender As Object, e As EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Blocks saving when the admission date is later than the date shown in frmBG.lblvalidity.
    ''' Otherwise an empty txtid means insert and a filled one means update.
    ''' </summary>
    Private Sub btnsave_Click(sender As Object, e As EventArgs) Handles btnsave.Click
        Dim wef As Date = CDate(txtadate.Text)
        Dim u As String = wef.ToString("yyyy-MM-dd")
        Dim validity As Date
        ' Implicit String-to-Date conversion, parsed with the current culture. Text that is not a
        ' date throws here.
        validity = frmBG.lblvalidity.Text
        If wef > validity Then
            MsgBox("Update Available, Please contact Admin")
            Exit Sub
        End If
        If txtid.Text = "" Then
            ' PP_InvNo runs at save time, so a serial shown earlier (for example the "0" set by
            ' PP_Clearall) is replaced by a fresh one just before the insert.
            PP_InvNo()
            PP_Save()
        Else
            PP_Update()
        End If
    End Sub
    ''' <summary>
    ''' Inserts the admission header and reads back its identity, then opens ipdupdate on that id
    ''' and closes this form. Validation runs before the transaction begins, so a rejected form
    ''' never opens one.
    ''' </summary>
    Private Sub PP_Save()
        Dim tran As SqlTransaction
        If PP_Validation() = False Then
            Exit Sub
        End If

        tran = con.BeginTransaction
        Dim da As New SqlDataAdapter
        Dim currenttime As DateTime = Date.Now
        Dim entrytime As String = currenttime.ToString("yyyy-MM-dd HH:mm:ss")
        Dim wef As Date = CDate(txtadate.Text)
        Dim u As String = wef.ToString("yyyy-MM-dd HH:mm:ss")
        Try
            ' The letter date is parsed inside Try, so text that is not a date ends in the
            ' rollback below.
            Dim letterd As Date = CDate(txtletterdate.Text)
            Dim k As String = letterd.ToString("yyyy-MM-dd HH:mm:ss")
            Dim scopeid As String = ""

            Dim scopeidstring As Object
            Dim sqlexec As String
            ' Values are positional, with no column list, so their order must match the table's
            ' column order exactly. The literal constants fill the columns that this form does not
            ' collect.
            sqlexec = "insert into tblIpd_Header values (@user,@entrytime,@sn,@patientid,@admit,'No','0','0','0','0','1900-01-01',@kp,@refby,@doa,@mrd,@ward,@bed,@incco,@incsno,@area,@letterno,@letterdate,@mlc)"

            ' Appending SELECT scope_identity() to the same batch returns the identity created by
            ' this insert, and ExecuteScalar reads it as the first column of the first row.
            sqlexec = sqlexec & " select scope_identity()"
            ' The command must be enlisted in tran, because the connection has an open
            ' transaction.
            da.InsertCommand = New SqlCommand(sqlexec, con, tran)
            With da.InsertCommand.Parameters
                .AddWithValue("@user", MDIParent1.Label1.Text)
                .AddWithValue("@entrytime", entrytime)
                .AddWithValue("@sn", txtchallan.Text)
                .AddWithValue("@patientid", txtpatientid.Text)
                .AddWithValue("@admit", u)
                ' PP_Validation checks the combos' Text, not their selection. If a combo has text
                ' but no selected item, SelectedValue is Nothing, ToString throws, and the catch
                ' rolls back.
                .AddWithValue("@kp", cmbdoctor.SelectedValue.ToString)
                .AddWithValue("@refby", cmbrefby.SelectedValue.ToString)
                .AddWithValue("@doa", txtdoa.Text)
                .AddWithValue("@mrd", txtmrd.Text)
                .AddWithValue("@ward", cmbward.SelectedValue.ToString)
                .AddWithValue("@bed", cmbbed.SelectedValue.ToString)
                .AddWithValue("@incco", cmbtpa.SelectedValue.ToString)
                .AddWithValue("@incsno", txtinsuranceno.Text)
                .AddWithValue("@area", txtarea.Text)
                .AddWithValue("@letterno", txtletterno.Text)
                .AddWithValue("@letterdate", k)
                .AddWithValue("@mlc", cmbmlc.Text)
            End With

            scopeidstring = da.InsertCommand.ExecuteScalar()
            Dim nextIndex As String = scopeidstring.ToString

            ' The new IPD_ID is stored in txtid before commit. From then on the form counts as an
            ' existing record.
            txtid.Text = nextIndex
            tran.Commit()

            ' The log entry and the hand-off to ipdupdate happen only after the commit succeeds.
            PP_log("IPD_ENTRY_" & txtchallan.Text & "")
            ipdupdate.PP_Filldetails(txtid.Text)
            ipdupdate.Show()
            Me.Close()
        Catch ex As Exception
            ' Any failure from the insert onward undoes the insert, and the error text is shown to
            ' the user.
            tran.Rollback()
            MsgBox("Data Not Saved..," & New String(Err.Description) & "", MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites the editable columns of the row keyed by txtid. User, entry time, serial and the
    ''' fixed columns keep their inserted values. The update is one statement without a transaction,
    ''' and the form stays open afterwards.
    ''' </summary>
    Private Sub PP_Update()
        If PP_Validation() = False Then
            Exit Sub
        End If

        Dim currenttime As DateTime = Date.Now
        Dim entrytime As String = currenttime.ToString("yyyy-MM-dd HH:mm:ss")
        Dim wef As Date = CDate(txtadate.Text)
        Dim u As String = wef.ToString("yyyy-MM-dd HH:mm:ss")
        Dim letterd As Date = CDate(txtletterdate.Text)
        Dim k As String = letterd.ToString("yyyy-MM-dd HH:mm:ss")
        Dim da As New SqlDataAdapter
        Try
            Dim cmd As String

            ' Parameters are matched by name, so their order here need not follow the SET list.
            cmd = "update tblIPD_Header set admit=@admit,patient_id=@patientid,kp=@kp,refby=@refby,doa=@doa,mrd=@mrd,ward=@ward,bed=@bed,incco=@incco,incsno=@incsno,area=@area,letterno=@letterno,letterdate=@letterdate,mlc=@mlc where IPD_ID=@ipdid"
            da.UpdateCommand = New SqlCommand(cmd, con)
            With da.UpdateCommand.Parameters
                .AddWithValue("@admit", u)
                .AddWithValue("@patientid", txtpatientid.Text)
                .AddWithValue("@kp", cmbdoctor.SelectedValue.ToString)
                .AddWithValue("@refby", cmbrefby.SelectedValue.ToString)
                .AddWithValue("@doa", txtdoa.Text)
                .AddWithValue("@mrd", txtmrd.Text)
                .AddWithValue("@ward", cmbward.SelectedValue.ToString)
                .AddWithValue("@bed", cmbbed.SelectedValue.ToString)
                .AddWithValue("@incco", cmbtpa.SelectedValue.ToString)
                .AddWithValue("@incsno", txtinsuranceno.Text)
                .AddWithValue("@area", txtarea.Text)
                .AddWithValue("@letterno", txtletterno.Text)
                .AddWithValue("@letterdate", k)
                .AddWithValue("@mlc", cmbmlc.Text)
                .AddWithValue("@ipdid", txtid.Text)
            End With
            ' If the id matches no row, nothing is updated, yet the success message still shows.
            da.UpdateCommand.ExecuteNonQuery()

            PP_log("IPD_EDIT_" & txtchallan.Text & "")
            MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Data Not Saved..," & New String(Err.Description) & "", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required controls in a fixed order and stops at the first failure, so each
    ''' attempt highlights and focuses only one control.
    ''' </summary>
    Private Function PP_Validation() As Boolean
        If PP_ctrlvalid(Me.txtpatientid, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbdoctor, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbrefby, "NB") = False Then
            ' Applies the same check as the others, to the referring-doctor combo, despite what
            ' the message says.
            MsgBox("Chould Not Save ,Pls gender field.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbmlc, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbward, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbbed, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        If PP_ctrlvalid(Me.cmbtpa, "NB") = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Runs GF_Validate_Values on the control's text with the given rule. A failing control turns
    ''' pink and takes focus; a passing one turns white, which clears any highlight left from an
    ''' earlier attempt.
    ''' </summary>
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean

        Dim val As Boolean = GF_Validate_Values(ctrl.Text, valtype)
        If val = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
        Else
            ctrl.BackColor = Color.White
        End If
        Return val
    End Function
    ''' <summary>
    ''' Resets the form for a fresh admission.
    ''' </summary>
    Private Sub PP_Clearall()
       
        PP_InvNo()
        ' Reloads the autocomplete suggestions for address and mobile from the matching tblpatient
        ' columns.
        GlobalValues.PP_Textboxsuggest(Me.txtaddress, "adress", "tblpatient")
        GlobalValues.PP_Textboxsuggest(Me.txtmobile, "mobile", "tblpatient")
        txtid.Clear()
        txtpatientid.Clear()

        txtpid.Clear()
        txtname.Clear()

        txtmobile.Clear()
        txtgender.Clear()

        txtage.Clear()

        txtaddress.Clear()
        txtadate.Value = Date.Now
        
       

        txtnotes.Clear()
        txtcnotes.Clear()
        cmbbp.ResetText()
        cmbdiabetes.ResetText()
        cmbarthritis.ResetText()
        cmbthyroid.ResetText()
        txtchallan.Text = "0"

        lstproduct.Visible = False

        ' Green "Old" marks an existing patient, and the mobile and address fields are locked
        ' until a new search unlocks them.
        Me.Button1.BackColor = Color.Green
        Me.Button1.Text = "Old"
        txtmobile.ReadOnly = True
        txtaddress.ReadOnly = True

        ' The combo must hold at least one item, or setting index 0 throws.
        cmbdoctor.SelectedIndex = 0
      

        ' The button text is cosmetic; btnsave decides insert or update by txtid alone.
        btnsave.Text = "Save"

        txtname.Focus()
    End Sub
    ''' <summary>
    ''' Loads an admission by IPD_ID into the form for editing and sets the button to "Update". It
    ''' is called from outside this form.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        ' All beds are loaded, not only one ward's beds, so the saved bed name can be found by
        ' text whatever ward it belongs to.
        GlobalValues.PP_FillCombo(cmbbed, "SELECT bedid,wid,bname FROM tblbed", "bname", "bedid")
        Dim dasearch As SqlDataAdapter
        Dim dtsearch As New DataTable
        dasearch = New SqlDataAdapter
        Dim cmds As String
        ' Plain inner joins: if the patient, referring doctor, ward, bed or hospital doctor row is
        ' missing, no row comes back and "No Data" is shown.
        cmds = "select top 1 a.mlc,a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.kp,a.letterdate,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.hdname from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tblhospital_doctors f where a.patient_id=b.id and a.kp=f.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.IPD_ID=@id"

        dasearch.SelectCommand = New SqlCommand(cmds, con)
        ' A Nothing id is sent as an empty string rather than a null parameter.
        dasearch.SelectCommand.Parameters.AddWithValue("@id", If(id, String.Empty))
        dasearch.Fill(dtsearch)
        If dtsearch.Rows.Count <> 0 Then

            txtid.Text = dtsearch.Rows(0).Item("IPD_ID").ToString
            txtchallan.Text = dtsearch.Rows(0).Item("SN").ToString
            ' Setting this text fires txtpatientid_TextChanged, which reloads the patient fields
            ' from tblpatient. The lines below then set them again from this query.
            txtpatientid.Text = dtsearch.Rows(0).Item("patient_id").ToString

            txtpid.Text = dtsearch.Rows(0).Item("pid").ToString
            txtname.Text = dtsearch.Rows(0).Item("name").ToString
            txtmobile.Text = dtsearch.Rows(0).Item("mobile").ToString
            txtage.Text = dtsearch.Rows(0).Item("age").ToString
            txtgender.Text = dtsearch.Rows(0).Item("gender").ToString
           
            txtaddress.Text = dtsearch.Rows(0).Item("adress").ToString

            ' Assigns the raw column to the date picker's Value, so a NULL admit date throws here.
            txtadate.Value = dtsearch.Rows(0).Item("admit")
           
            ' Combos are matched by their display text. cmbtpa is the exception and is set by its
            ' numeric value, so a NULL incco makes CInt throw.
            cmbrefby.Text = dtsearch.Rows(0).Item("docname").ToString
            txtdoa.Text = dtsearch.Rows(0).Item("doa").ToString
            txtmrd.Text = dtsearch.Rows(0).Item("mrd").ToString
            cmbtpa.SelectedValue = CInt(dtsearch.Rows(0).Item("incco"))
            txtinsuranceno.Text = dtsearch.Rows(0).Item("incsno").ToString
            cmbward.Text = dtsearch.Rows(0).Item("wname").ToString
            cmbbed.Text = dtsearch.Rows(0).Item("bname").ToString

            txtarea.Text = dtsearch.Rows(0).Item("area").ToString
            txtletterno.Text = dtsearch.Rows(0).Item("letterno").ToString
            txtletterdate.Value = dtsearch.Rows(0).Item("letterdate")
            cmbdoctor.Text = dtsearch.Rows(0).Item("hdname").ToString
            cmbmlc.Text = dtsearch.Rows(0).Item("mlc").ToString

        Else
            MsgBox("No Data", MsgBoxStyle.OkOnly)
        End If
        ' This runs even when no row was found; txtid then keeps its earlier value.
        btnsave.Text = "Update"
    End Sub
    ''' <summary>
    ''' Accepts digits and backspace (code 8). It accepts one decimal separator, "." or ",", only
    ''' when the text has neither yet: after "12.5", both "." and "," are rejected. Handled = True
    ''' drops the key.
    ''' </summary>
    Private Sub txtmobile_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
              Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Uses the same digit, backspace and single-separator filter as txtmobile_KeyPress.
    ''' </summary>
    Private Sub txtage_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
              Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Uses the same key filter as txtmobile_KeyPress.
    ''' </summary>
    Private Sub txtadate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
              Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Uses the same key filter as txtmobile_KeyPress.
    ''' </summary>
    Private Sub txtatime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
             Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Uses the same key filter as txtmobile_KeyPress.
    ''' </summary>
    Private Sub txtamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
    Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Lists up to 20 patients whose name contains the typed text. It then treats the entry as a
    ''' new patient: it unlocks and clears mobile, age and address, proposes a new patient number
    ''' and sets the button to "New".
    ''' </summary>
    Private Sub txtname_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        lstproduct.Items.Clear()
        Dim dsproducts As New DataTable
        Dim s As String
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            s = "where name LIKE @search"

            Dim cmd = "Select top 20 id,pid,name,age,mobile from tblpatient  " & s & "  order by name"
            daH.SelectCommand = New SqlCommand(cmd, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtname.Text.Trim & "%")

            daH.Fill(dsproducts)
            If dsproducts.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dsproducts.Rows.Count - 1
                        ' The item text is the row's id, which the list handlers copy into
                        ' txtpatientid; 0 is the image index. Subitems 1 to 4 hold pid, name, age
                        ' and mobile in upper case, and the pick handlers read them back by those
                        ' positions.
                        .Items.Add(dsproducts.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("mobile").ToString))

                    Next
                End With
                lstproduct.Visible = True
            Else


            End If

            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()
            Me.Button1.BackColor = Color.OrangeRed
            Me.Button1.Text = "New"

        Else
            ' Here s is Nothing, which concatenates as empty text, so the query has no WHERE
            ' clause and lists the first 20 patients by name.
            Dim cmd = "Select top 20 id,pid,name,age,mobile from tblpatient   " & s & "  order by name"
            daH.SelectCommand = New SqlCommand(cmd, con)

            daH.Fill(dsproducts)
            If dsproducts.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dsproducts.Rows.Count - 1
                        .Items.Add(dsproducts.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("mobile").ToString))

                    Next

                End With
                lstproduct.Visible = True
            Else


            End If

            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()
            Me.Button1.BackColor = Color.OrangeRed
            Me.Button1.Text = "New"
        End If

    End Sub
    ''' <summary>
    ''' Pressing Down moves focus into the list and selects its first row, so Enter can pick it.
    ''' </summary>
    Private Sub txtname_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub
    ''' <summary>
    ''' Pressing Enter copies the selected patient into the form and marks it "Old". txtpatientid is
    ''' set first; its change handler reloads all the details from tblpatient, and the lines after
    ''' it then overwrite name, age and mobile with the upper-case list values.
    ''' </summary>
    Private Sub lstproduct_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                Dim item As ListViewItem
                item = lstproduct.SelectedItems(0)
                txtpatientid.Text = item.Text
                txtpid.Text = item.SubItems(1).Text
                txtname.Text = item.SubItems(2).Text
                txtage.Text = item.SubItems(3).Text
                txtmobile.Text = item.SubItems(4).Text
                item = Nothing
                lstproduct.Visible = False
                Me.Button1.BackColor = Color.Green
                Me.Button1.Text = "Old"
                txtmobile.ReadOnly = True
                txtaddress.ReadOnly = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does the same pick as pressing Enter in the list, by double-click.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            Dim item As ListViewItem
            item = lstproduct.SelectedItems(0)
            txtpatientid.Text = item.Text
            txtpid.Text = item.SubItems(1).Text
            txtname.Text = item.SubItems(2).Text
            txtage.Text = item.SubItems(3).Text
            txtmobile.Text = item.SubItems(4).Text
            item = Nothing
            lstproduct.Visible = False
            Me.Button1.BackColor = Color.Green
            Me.Button1.Text = "Old"
            txtmobile.ReadOnly = True
            txtaddress.ReadOnly = True
        End If
    End Sub

  
    ''' <summary>
    ''' Hides the list once it loses focus, whether or not a row was picked.
    ''' </summary>
    Private Sub lstproduct_Leave(sender As Object, e As EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Loads the patient whose internal id (not pid) equals txtpatientid. Only the first row is
    ''' used. If none matches, the fields are left as they are.
    ''' </summary>
    Private Sub pp_filladds()
        Dim dtsearch As New DataTable
        Dim cmds = "select top 5 id,pid,name,age,mobile,gender,adress from tblpatient where id = @id"
        daH.SelectCommand = New SqlCommand(cmds, con)
        daH.SelectCommand.Parameters.AddWithValue("@id", txtpatientid.Text)
        daH.Fill(dtsearch)
        If dtsearch.Rows.Count <> 0 Then
            txtpid.Text = dtsearch.Rows(0).Item("pid").ToString
            txtname.Text = dtsearch.Rows(0).Item("name").ToString
            txtmobile.Text = dtsearch.Rows(0).Item("mobile").ToString
            txtaddress.Text = dtsearch.Rows(0).Item("adress").ToString
            txtgender.Text = dtsearch.Rows(0).Item("gender").ToString
            txtage.Text = dtsearch.Rows(0).Item("age").ToString

        End If
    End Sub
   
    Private Sub txtregcharges_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = Not (Char.IsDigit(e.KeyChar) Or Asc(e.KeyChar) = 8 _
               Or ((e.KeyChar = "." Or e.KeyChar = ",") And (sender.Text.IndexOf(".") = -1 And sender.Text.IndexOf(",") = -1)))
    End Sub
    ''' <summary>
    ''' Clears the form for a new admission.
    ''' </summary>
    Private Sub btnnew_Click(sender As Object, e As EventArgs) Handles btnnew.Click
        PP_Clearall()
    End Sub
    ''' <summary>
    ''' Lists up to 20 patients, ordered by ID, whose mobile, name or pid contains the typed text.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        lstproduct.Items.Clear()
        Dim dsproducts As New DataTable
        Dim s As String
        If TextBox2.Text <> "" And TextBox2.Text <> "--Select--" Then
            ' The concatenation is matched as one string, so a search can span the boundary
            ' between mobile and name. A NULL in any of the three columns is treated as empty
            ' text, so that row can still match.
            s = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE @search"

            ' This branch orders by ID; the empty-text branch below orders by name.
            Dim cmd = "Select top 20 id,pid,name,age,mobile from tblpatient  " & s & "  order by ID"
            daH.SelectCommand = New SqlCommand(cmd, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & TextBox2.Text.Trim & "%")

            daH.Fill(dsproducts)
            If dsproducts.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dsproducts.Rows.Count - 1
                        .Items.Add(dsproducts.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("mobile").ToString))

                    Next
                End With
                lstproduct.Visible = True
            Else


            End If

            ' Every keystroke clears mobile, age and address and recomputes txtpid. txtpatientid
            ' is cleared too, so a patient must be picked again before saving.
            txtpatientid.Clear()
            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()
            Me.Button1.BackColor = Color.OrangeRed
            Me.Button1.Text = "New"

        Else
            ' With empty text, s is Nothing and the query lists the first 20 patients by name.
            ' Unlike the branch above, this branch leaves txtpatientid as it is.
            Dim cmd = "Select top 20 id,pid,name,age,mobile from tblpatient   " & s & "  order by name"
            daH.SelectCommand = New SqlCommand(cmd, con)

            daH.Fill(dsproducts)
            If dsproducts.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dsproducts.Rows.Count - 1
                        .Items.Add(dsproducts.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dsproducts.Rows(i).Item("mobile").ToString))

                    Next

                End With
                lstproduct.Visible = True
            Else


            End If

            txtmobile.ReadOnly = False
            txtage.ReadOnly = False
            txtaddress.ReadOnly = False
            txtmobile.Clear()
            txtage.Clear()
            txtaddress.Clear()
            PP_PatientID()
            Me.Button1.BackColor = Color.OrangeRed
            Me.Button1.Text = "New"
        End If
    End Sub


    ''' <summary>
    ''' Moves from the search box into the list, the same way txtname_KeyDown does.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        If e.KeyCode = Keys.Down And lstproduct.Items.Count > 0 Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the new-patient form, tagging its source as "IPD". The button's own text and colour
    ''' only show the old/new state set elsewhere.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        newpatiententry.txtsource.Text = "IPD"
        newpatiententry.Show()

    End Sub

    Private Sub cmbward_Leave(sender As Object, e As EventArgs) Handles cmbward.Leave
        ' The bed list reloads with the chosen ward's beds. If no ward item is selected, the bed
        ' list is left as it is.
        If cmbward.SelectedValue Is Nothing Then
            Exit Sub
        End If
        ' The ward value is embedded as a quoted literal. The reload happens when the combo loses
        ' focus, because the selection-change handler below is empty.
        GlobalValues.PP_FillCombo(cmbbed, "SELECT bedid,wid,bname FROM tblbed where wid='" & cmbward.SelectedValue.ToString & "'", "bname", "bedid")
    End Sub

    ''' <summary>
    ''' Closes any open instance of docmaster first, so MDIParent1.PP_Show opens it fresh. The
    ''' doctor combos here are not reloaded afterwards.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        docmaster.Close()
        MDIParent1.PP_Show(docmaster)
    End Sub

    Private Sub cmbward_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbward.SelectedIndexChanged
       
    End Sub

    ''' <summary>
    ''' Any non-empty patient key, whether from a list pick or from PP_Filldetails, reloads the
    ''' patient details. Clearing the box does not reload them.
    ''' </summary>
    Private Sub txtpatientid_TextChanged_1(sender As Object, e As EventArgs) Handles txtpatientid.TextChanged
        If Me.txtpatientid.Text <> "" Then
            pp_filladds()
        End If
    End Sub

    Private Sub GroupBox1_Enter(sender As Object, e As EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub s_Paint(sender As Object, e As PaintEventArgs) Handles s.Paint

    End Sub
End Class
