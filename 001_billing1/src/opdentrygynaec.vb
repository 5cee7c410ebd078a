' Records outpatient appointments. On load it fills the doctor list from users whose role is
' doctor. The billing checkbox fills or resets the default payment fields and works out the next
' invoice number from the newest appointment. Saving with an empty txtid inserts, in one
' transaction, a patient row when txtpatientid is blank and then an appointment row, keeping the
' new appointment identity in txtid. With a txtid present it updates that appointment instead.
' Both paths validate first and, when billing is checked, offer to print a receipt through the
' Print form.
Imports System.Windows.Forms
Imports System.Data.SqlClient
Partial Public Class opdentrygynaec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls are declared WithEvents, so a Handles clause can bind their events.
    ''' </summary>
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbage As System.Windows.Forms.NumericUpDown
    Friend WithEvents cmbdtype As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdmy As System.Windows.Forms.ComboBox
    Friend WithEvents cmbg As System.Windows.Forms.ComboBox
    Friend WithEvents dgv As System.Windows.Forms.DataGridView
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents cmbsex As System.Windows.Forms.ComboBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn

    Private Sub opdentrygynaec_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.Fixed3D
        ' The form opens as a child window of MDIParent1. PP_Save and PP_Update also read
        ' MDIParent1.Label1.Text.
        Me.MdiParent = MDIParent1
        ' The doctor combo shows userid and holds id as its value. PP_Save and PP_Update read that
        ' value through cmbdoctor.SelectedValue.
        GlobalValues.PP_FillCombo(cmbdoctor, "select userid,id from tblUser where user_role='doctor'", "userid", "id")
        Call PP_Clearall()
    End Sub
    ''' <summary>
    ''' This only runs for a new entry (empty txtid). It expects the newest invno in prefix/number
    ''' form, so "OPD/41" gives "OPD/42". The + adds numerically before &amp; joins the strings.
    ''' When tblappointment has no rows, txtchallan is left unchanged.
    ''' </summary>
    Private Sub PP_InvNo()
        If txtid.Text = "" Then
            Dim dt As New DataTable
            Dim str As String
            str = "select top 1 id,invno,adate from tblappointment order by id desc"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.Fill(dt)
            Dim checkstring As String
            If dt.Rows.Count <> 0 Then
                checkstring = dt.Rows(0).Item(1).ToString
                Dim myValues() As String = checkstring.Split("/")
                txtchallan.Text = myValues(0) & "/" & myValues(1) + 1

            Else

            End If
        End If
    End Sub
    Private Sub PP_PatientID()
        Dim dt As New DataTable
        Dim str As String
        ' pid is cast to INT for sorting. A plain text sort would rank "9" above "10" and return
        ' the wrong last id.
        str = "select top 1 pid from tblpatient order by CONVERT(INT, pid) desc"
        daH.SelectCommand = New SqlClient.SqlCommand(str, con)
        daH.Fill(dt)
        If dt.Rows.Count <> 0 Then

            ' Val turns the stored pid into a number, so "57" becomes 58. An empty table starts
            ' numbering at "1".
            txtpid.Text = Val(dt.Rows(0).Item(0).ToString) + 1


        Else
            txtpid.Text = "1"

        End If

    End Sub
    Private Sub txtname_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtname.Leave
        ' If focus moved into lstproduct, the list stays visible so the user can pick from it.
        If lstproduct.Focused Then
            Exit Sub
        End If
        lstproduct.Visible = False
    End Sub
    Private Sub btnclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub chkbilling_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbilling.CheckedChanged
        ' Checking billing marks the entry Paid, shows the payment group and fills a consultation
        ' charge of 300 paid in cash. Unchecking it sets the amount and challan back to "0".
        If chkbilling.Checked = True Then
            txtbillingstatus.Text = "Paid"
            GroupBox4.Visible = True
            PP_InvNo()

            txtpaymentfor.Text = "Consultation"
            cmbstatus.Text = "New"
            txtamt.Text = "300"
            cmbpayment.Text = "Cash"

        Else
            GroupBox4.Visible = False
            txtbillingstatus.Text = "Pending"
            txtchallan.Text = "0"
            txtpaymentfor.Text = ""
            cmbstatus.Text = ""
            txtamt.Text = "0"
            cmbpayment.Text = ""
        End If
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        ' Blank charge fields become "0" before any SQL runs, so the saved amount columns get a
        ' numeric string instead of an empty one.
        If txtregcharges.Text = "" Then
            txtregcharges.Text = "0"
        End If

        If txtamt.Text = "" Then
            txtamt.Text = "0"
        End If


        If txtid.Text = "" Then
            ' The invoice number is worked out again just before inserting, from the newest
            ' appointment at that moment. This runs whether or not billing is checked, so a
            ' challan of "0" is replaced here too.
            PP_InvNo()

            PP_Save()
        Else
            PP_Update()
        End If
    End Sub
    Private Sub PP_AddParams(ByVal cmd As SqlCommand, ByVal ParamArray values() As String)
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i.ToString, values(i))
        Next
    End Sub
    Private Sub PP_Save()
        If PP_Validation() = False Then
            Exit Sub
        End If

        Dim trans As SqlTransaction
        ' BeginTransaction needs con to be open already. Every command below is built with trans,
        ' because SqlClient rejects a command on a connection with a pending transaction unless it
        ' is enlisted.
        trans = con.BeginTransaction

        Dim dap As New SqlDataAdapter
        Dim str As String
        Dim obj As Object
        Dim result As String
        Try
            If txtpatientid.Text = "" Then
                ' Dates are stored as month/day/year text with no leading zeros, so day 5 of month
                ' 3 becomes "3/5/" followed by the year. txtadate.Text is converted to a Date
                ' implicitly, using the current culture.
                Dim pdate, [cdate] As Date
                Dim cdate1, pdate1 As String
                [cdate] = Date.Now
                cdate1 = [cdate].Month.ToString + "/" + [cdate].Day.ToString + "/" + [cdate].Year.ToString
                pdate = txtadate.Text
                pdate1 = pdate.Month.ToString + "/" + pdate.Day.ToString + "/" + pdate.Year.ToString

                ' tblpatient is filled by column position: seven parameters, then five empty
                ' strings. The appended scope_identity() returns the identity created by this
                ' insert, and ExecuteScalar reads it.
                str = "insert into tblpatient values (@p0,@p1,@p2,@p3,@p4,@p5,@p6,'','','','','')"
                str = str & " select scope_identity()"
                dap.InsertCommand = New SqlClient.SqlCommand(str, con, trans)
                PP_AddParams(dap.InsertCommand, cdate1, txtpid.Text, txtname.Text, txtmobile.Text, txtgender.Text, txtage.Text, txtaddress.Text)
                obj = dap.InsertCommand.ExecuteScalar()
                result = obj.ToString

                ' The new patient identity becomes @p0 of the appointment row. The literal '0'
                ' fills the column between @p14 and @p15, and @p15 takes MDIParent1.Label1.Text.
                str = "insert into tblappointment values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,'0',@p15)"
                str = str & " select scope_identity()"
                dap.InsertCommand = New SqlClient.SqlCommand(str, con, trans)
                PP_AddParams(dap.InsertCommand, result, pdate1, txtatime.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, txtregcharges.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, txtchallan.Text, txtpaymentfor.Text, MDIParent1.Label1.Text)
                obj = dap.InsertCommand.ExecuteScalar()
                result = obj.ToString

                ' txtid now holds the new appointment id. The receipt printing below uses it.
                txtid.Text = result
            Else
                Dim pdate, [cdate] As Date
                Dim cdate1, pdate1 As String
                [cdate] = Date.Now
                cdate1 = [cdate].Month.ToString + "/" + [cdate].Day.ToString + "/" + [cdate].Year.ToString
                pdate = txtadate.Text
                pdate1 = pdate.Month.ToString + "/" + pdate.Day.ToString + "/" + pdate.Year.ToString

                ' For an existing patient only the appointment is inserted, linked through
                ' txtpatientid.
                str = "insert into tblappointment values(@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,'0',@p15)"
                str = str & " select scope_identity()"
                dap.InsertCommand = New SqlClient.SqlCommand(str, con, trans)
                PP_AddParams(dap.InsertCommand, txtpatientid.Text, pdate1, txtatime.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, txtregcharges.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, txtchallan.Text, txtpaymentfor.Text, MDIParent1.Label1.Text)
                obj = dap.InsertCommand.ExecuteScalar()
                result = obj.ToString

                txtid.Text = result
            End If


            trans.Commit()
        Catch ex As Exception
            ' Any failure, including a null SelectedValue on cmbdoctor, rolls back both inserts.
            ' Exit Sub then skips printing and clearing, so the user's entries stay on screen.
            trans.Rollback()
            MsgBox("Data Not Saved..," & Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try


        Dim res As String
        Try
            If chkbilling.Checked = True Then
                res = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
                If res = vbYes Then
                    ' The receipt is looked up by the appointment id that was just committed.
                    Print.TextBox1.Text = txtid.Text
                    Print.PP_filldetails_opd_receipt(txtid.Text)
                    Print.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox("Printer Error," & Err.Description, MsgBoxStyle.Critical)
        End Try


        ' Clearing happens only after a successful commit, whether or not a receipt was printed.
        PP_Clearall()
    End Sub
    Private Sub PP_Update()
        If PP_Validation() = False Then
                Exit Sub
        End If
        Dim dap As New SqlDataAdapter
            Dim str As String

            Try

                Dim pdate, [cdate] As Date
                Dim cdate1, pdate1 As String
                [cdate] = Date.Now
                cdate1 = [cdate].Month.ToString + "/" + [cdate].Day.ToString + "/" + [cdate].Year.ToString
                pdate = txtadate.Text
                pdate1 = pdate.Month.ToString + "/" + pdate.Day.ToString + "/" + pdate.Year.ToString

            ' This runs on con with no transaction. Values are bound to @p0 through @p13 in the
            ' order of PP_AddParams below, with txtid.Text as @p13 in the where clause.
            str = "update tblappointment set adate=@p0,atime =@p1,d_status=@p2,notes=@p3,clinical_notes=@p4,bstatus=@p5,pstatus=@p6,amount=@p7,mode=@p8,bp=@p9,diabetes=@p10,arthritis=@p11,paymentfor=@p12 where id=@p13"
            dap.UpdateCommand = New SqlClient.SqlCommand(str, con)
            PP_AddParams(dap.UpdateCommand, pdate1, txtatime.Text, txtregcharges.Text, cmbdoctor.SelectedValue.ToString, txtcnotes.Text, txtbillingstatus.Text, cmbstatus.Text, txtamt.Text, cmbpayment.Text, cmbbp.Text, cmbdiabetes.Text, cmbarthritis.Text, txtpaymentfor.Text, txtid.Text)
                dap.UpdateCommand.ExecuteNonQuery()
                MsgBox("Data Updated Successfully", MsgBoxStyle.Information)
        Catch ex As Exception
            MsgBox("Data Not Saved..," & Err.Description, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        ' Unlike PP_Save, this does not clear the form afterwards. txtid keeps its value, so
        ' saving again updates the same appointment.
        Dim res As String
        Try
            If chkbilling.Checked = True Then
                res = MsgBox("Do you want print receipt ?", MsgBoxStyle.YesNo)
                If res = vbYes Then
                    Print.TextBox1.Text = txtid.Text
                    Print.PP_filldetails_opd_receipt(txtid.Text)
                    Print.Show()
                End If
            End If
        Catch ex As Exception
            MsgBox("Printer Error," & Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

    ''' <summary>
    ''' Fields are checked in order: name, gender, age, doctor. Exit Function returns the default
    ''' False at the first failure, so only that control is colored and focused.
    ''' </summary>
    Private Function PP_Validation() As Boolean
        Dim res As Boolean

        res = PP_ctrlvalid(txtname, "NB")
        If res = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        res = PP_ctrlvalid(txtgender, "NB")
        If res = False Then
            MsgBox("Chould Not Save ,Pls gender field.", MsgBoxStyle.Critical)
            Exit Function
        End If
        res = PP_ctrlvalid(txtage, "NB")
        If res = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        res = PP_ctrlvalid(cmbdoctor, "NB")
        If res = False Then
            MsgBox("Chould Not Save ,Pls Check The Colored Values.", MsgBoxStyle.Critical)
            Exit Function
        End If
        res = True
        Return res
    End Function
    Private Function PP_ctrlvalid(ByVal ctrl As Control, ByVal valtype As String) As Boolean
        Dim res As Boolean
        ' GlobalValues.GF_Validate_Values decides whether the text passes the given rule, here
        ' "NB". A failing control turns light pink and takes focus. A passing one goes back to
        ' white, which clears any earlier highlight.
        res = GlobalValues.GF_Validate_Values(ctrl.Text, valtype)
        If res = False Then
            ctrl.BackColor = Color.LightPink
            ctrl.Focus()
            Return res
        Else
            ctrl.BackColor = Color.White
        End If
        Return res
    End Function


    Private Sub rbmale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbmale.CheckedChanged
        ' Checking one radio button unchecks the other, and both handlers fire. Each one writes
        ' the same gender, so the two stay consistent.
        If rbmale.Checked = True Then
            txtgender.Text = "Male"
        Else
            txtgender.Text = "Female"
        End If
    End Sub

    Private Sub rbfemale_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbfemale.CheckedChanged
        If rbfemale.Checked = True Then
            txtgender.Text = "Female"
        Else
            txtgender.Text = "Male"
        End If
    End Sub

    Private Sub txtgender_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtgender.TextChanged
        ' Any text other than "Female", including an empty string, checks rbmale. If rbmale was
        ' not already checked, its handler then sets txtgender to "Male". The loop stops because
        ' setting an unchanged Checked or Text value raises no further event.
        If txtgender.Text = "Female" Then
            rbfemale.Checked = True
        Else
            rbmale.Checked = True
        End If
    End Sub
End Class
