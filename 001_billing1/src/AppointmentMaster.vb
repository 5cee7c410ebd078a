''' <summary>
''' Lists appointments for a date range, lets permitted users cancel, edit, print or bulk-delete
''' them, and totals the amounts by payment mode. On load, flags in the MDI parent's labels decide
''' which action columns (0 to 3) and the bulk-delete button show, and the doctor or user filter is
''' preselected before the first fill. pp_Filldetails_date is the one reload path: load, the timer
''' tick, search, cancel and delete all end in it. A patient search box fills a drop-down list view,
''' and the chosen row writes the patient id that the patient filter reads. The shared connection
''' con serves every query.
''' </summary>
Public Class AppointmentMaster
    ''' <summary>
    ''' Reused by the patient search, which replaces its SelectCommand on each keystroke.
    ''' </summary>
    Dim daH As New SqlClient.SqlDataAdapter
    Dim timer As New System.Windows.Forms.Timer

    Private Sub AppointmentMaster_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedSingle

        ' Columns 0 and 1 (edit and cancel) are shown only when the level label contains "EDIT";
        ' otherwise their visibility stays as the designer set it.
        If MDIParent1.lbllevel.Text.Contains("EDIT") = True Then
            dgv.Columns(0).Visible = True
            dgv.Columns(1).Visible = True
        End If
        If MDIParent1.lblaccess.Text.Contains("bulk_delete") = True Then
            dgv.Columns(2).Visible = True
            Button1.Visible = True
        End If

        If MDIParent1.lblaccess.Text.Contains("prescription") = True Then
            dgv.Columns(3).Visible = True
        End If
        ' Column 3 is finally decided by frmBG's access label, which overrides the result of the
        ' check just above.
        If frmBG.lblaccess_main.Text.Contains("prescription") = True Then
            dgv.Columns(3).Visible = True
        Else
            dgv.Columns(3).Visible = False
        End If

        ' cmbdoctor's SelectedValue is later compared with and sent as hdid, so the doctor filter
        ' works on ids, not names.
        PP_FillCombo(cmbdoctor, "SELECT hdid,hdname FROM tblhospital_doctors", "hdname", "hdid")

        PP_FillCombo(cmbuser, "select userid, id from tbluser", "userid", "id")
        ' A logged-in doctor (lbldocid not "0") starts filtered to their own appointments; anyone
        ' else starts filtered to their own user id. Val turns non-numeric text into 0.
        If MDIParent1.lbldocid.Text <> "0" Then
            cmbdoctor.SelectedValue = CInt(Val(MDIParent1.lbldocid.Text))
            CheckBox4.Checked = True
        Else
            cmbuser.SelectedValue = CInt(Val(MDIParent1.Label1.Text))
            CheckBox2.Checked = True
        End If

        pp_Filldetails_date()
        CheckBox1.Checked = True
    End Sub

    ''' <summary>
    ''' The timer reloads the grid only while CheckBox1 is ticked, so unticking it freezes the list.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        If CheckBox1.Checked = True Then
            pp_Filldetails_date()
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid and the payment-mode totals for the inclusive date range and the ticked
    ''' filters. If the query returns no rows, the grid is hidden and its DataSource is
    ''' cleared.
    ''' </summary>
    Sub pp_Filldetails_date()
        Dim dt As New DataTable
        Dim d As New SqlClient.SqlDataAdapter
        Dim fromdate, Todate As Date
        Dim strfdate, strtdate, s1, s2, s3, s4 As String
        ' The picker text is converted to a Date and rebuilt as month/day/year, e.g. the 5th of
        ' March becomes "3/5/" followed by the year, independent of the display format.
        fromdate = dtp1.Text
        strfdate = fromdate.Month.ToString() + "/" + fromdate.Day.ToString() + "/" + fromdate.Year.ToString()

        Todate = dtp2.Text
        strtdate = Todate.Month.ToString() + "/" + Todate.Day.ToString() + "/" + Todate.Year.ToString()

        s1 = ""
        s2 = ""
        s3 = ""
        s4 = ""

        ' Each ticked filter adds one AND clause here; the matching parameter must be added below
        ' under the same checkbox test, or SQL Server rejects the undeclared variable.
        If CheckBox2.Checked = True Then
            s4 = "and a.userid=@userid"
        End If
        If CheckBox3.Checked = True Then
            s3 = "and a.patient_id=@patientid"
        End If
        If CheckBox4.Checked = True Then
            s2 = "and d.hdid=@hdid"
        End If
        ' The comma joins keep only appointments with a matching patient, user, doctor (through
        ' a.notes) and category (through a.f1). BETWEEN includes both end dates. Amount is the sum
        ' of Amount and d_status, and rows come newest first.
        Dim str As String = "select a.id,a.patient_id as [Patient ID],a.invno as [OPD No.],b.pid as [UPID],b.name as [Patient Name],hdname as [Doctor Name],a.adate as [Date],a.atime as [Time],a.bstatus As [Billing Status],e.tpaname as [Category],a.Amount + a.d_status as Amount,a.Mode,c.userid as [User],clinical_notes as Remarks,Dailyno " & _
            "from tblappointment a,tblpatient b, tbluser c, tblhospital_doctors d,tbltpacompany e where a.patient_id=b.id and a.userid=c.id and a.notes=d.hdid and a.f1=e.tpaid and a.adate between '" & strfdate & "' and '" & strtdate & "' " & s1 & " " & s2 & " " & s3 & " " & s4 & " order by a.adate desc, a.id desc"
        d.SelectCommand = New SqlClient.SqlCommand(str, con)
        If CheckBox2.Checked = True Then
            d.SelectCommand.Parameters.AddWithValue("@userid", cmbuser.SelectedValue.ToString)
        End If
        If CheckBox3.Checked = True Then
            d.SelectCommand.Parameters.AddWithValue("@patientid", txtpatientid.Text)
        End If
        If CheckBox4.Checked = True Then
            d.SelectCommand.Parameters.AddWithValue("@hdid", cmbdoctor.SelectedValue.ToString)
        End If
        d.Fill(dt)
        ' Indexes count the designer columns 0 to 4 ahead of the query columns, so 5 is the
        ' appointment id, 7 the OPD number and 17 the user name that dgv_CellClick reads.
        If dt.Rows.Count <> 0 Then
            dgv.DataSource = dt
            dgv.Columns(0).Width = 75
            dgv.Columns(1).Width = 75
            dgv.Columns(2).Width = 75
            dgv.Columns(3).Width = 130
            dgv.Columns(4).Width = 40
            dgv.Columns(5).Visible = False
            dgv.Columns(6).Visible = False
            dgv.Columns(7).Width = 200
            dgv.Columns(8).Width = 75
            dgv.Columns(9).Width = 75
            dgv.Columns(10).Width = 75
            dgv.Columns(11).Width = 75
            dgv.Columns(12).Width = 75
            PP_DGVAutoResize_Global(dgv)
            dgv.Visible = True
        Else
            dgv.DataSource = Nothing
            dgv.Visible = False
        End If
        ' Totals are summed from the grid rows, not the DataTable, so an empty result leaves every
        ' label at 0.
        Dim cash, number, card, total As Decimal
        lbltotal.Text = "0.00"
        For Each row As DataGridViewRow In dgv.Rows
            total = Val(total) + Val(row.Cells("amount").Value)
        Next
        lbltotal.Text = total
        lblcash.Text = "0.00"
        For Each row As DataGridViewRow In dgv.Rows
            ' Modes are matched exactly. A mode other than "Cash", "Card" or "Online" lands in
            ' lblother: total 1000, cash 600, card 300 and online 50 leave 50 as other.
            If row.Cells("Mode").Value = "Cash" Then
                cash = Val(cash) + Val(row.Cells("amount").Value)
            End If
        Next
        lblcash.Text = cash

        lblcard.Text = "0.00"
        For Each row As DataGridViewRow In dgv.Rows
            If row.Cells("Mode").Value = "Card" Then
                card = Val(card) + Val(row.Cells("amount").Value)
            End If
        Next
        lblcard.Text = card

        lblcheque.Text = "0.00"
        For Each row As DataGridViewRow In dgv.Rows
            ' "Online" amounts are shown in lblcheque.
            If row.Cells("Mode").Value = "Online" Then
                number = Val(number) + Val(row.Cells("amount").Value)
            End If
        Next
        lblcheque.Text = number

        lblother.Text = Val(lbltotal.Text) - Val(lblcash.Text) - Val(lblcard.Text) - Val(lblcheque.Text)
    End Sub


    Private Sub dgv_CellClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgv.CellClick
        Dim str As String
        ' Header clicks carry RowIndex -1 and are ignored.
        If e.RowIndex < 0 Then Exit Sub
        ' Clicking column 2 takes no action here.
        If e.ColumnIndex = 2 Then
        ElseIf e.ColumnIndex = 1 Then
            ' Cancelling is allowed when the row's user (cell 17) equals Label2 or Label4 contains
            ' "admin". Or evaluates both sides.
            If dgv.Rows(e.RowIndex).Cells(17).Value = MDIParent1.Label2.Text Or MDIParent1.Label4.Text.Contains("admin") = True Then
                str = MsgBox("Do You Want To Cancel ?", MsgBoxStyle.YesNo, "Update")
                If str = vbYes Then
                    ' Passes the appointment id (cell 5) to update the row and the OPD number
                    ' (cell 7) to label the log entry.
                    PP_Delete_appointment(dgv.Rows(e.RowIndex).Cells(5).Value, dgv.Rows(e.RowIndex).Cells(7).Value)
                End If
            Else
                MsgBox("Permission Not Available.", MsgBoxStyle.Critical)
            End If

        ElseIf e.ColumnIndex = 0 Then
            If dgv.Rows(e.RowIndex).Cells(17).Value = MDIParent1.Label2.Text Or MDIParent1.Label4.Text.Contains("admin") = True Then
                MDIParent1.PP_Show(NewAppointment)
                ' The form is shown first, then filled with the clicked appointment's id.
                NewAppointment.PP_Filldetails(dgv.Rows(e.RowIndex).Cells(5).Value)
            Else
                MsgBox("Permission Not Available.", MsgBoxStyle.Critical)
            End If
        ElseIf e.ColumnIndex = 3 Then
            ' Column 3 prints a blank prescription for the clicked appointment id.
            Print.TextBox1.Text = dgv.Rows(e.RowIndex).Cells(5).Value
            Print.PP_filldetails_blank_prescription_lh(dgv.Rows(e.RowIndex).Cells(5).Value)
            Print.Show()
        End If
    End Sub
    ''' <summary>
    ''' Cancelling keeps the row but sets its status to Canceled and zeroes amount and d_status, so
    ''' it adds nothing to the totals. ExecuteNonQuery runs directly, so con must already be open.
    ''' Any exception only shows a message, and then no log entry is written.
    ''' </summary>
    Private Sub PP_Delete_appointment(ByVal id As String, ByVal sno As String)
        Dim dae As New SqlClient.SqlDataAdapter
        Try
            Dim query As String
            query = "update tblappointment set bstatus='Canceled', d_status='0',amount='0' where id=@id"
            dae.UpdateCommand = New SqlClient.SqlCommand(query, con)
            dae.UpdateCommand.Parameters.AddWithValue("@id", id)
            dae.UpdateCommand.ExecuteNonQuery()
            MsgBox("Data Canceled Successfully", MsgBoxStyle.OkOnly)
            PP_log("OPD_CANCEL_" & sno & "")
            pp_Filldetails_date()

        Catch ex As Exception
            MsgBox("Data Not Canceled !", MsgBoxStyle.OkOnly)
        End Try
    End Sub

    Private Sub btnclose_Click(sender As System.Object, e As System.EventArgs) Handles btnclose.Click
        Me.Close()
    End Sub

    Private Sub btnnew_Click(sender As System.Object, e As System.EventArgs) Handles btnnew.Click
        MDIParent1.PP_Show(NewAppointment)
    End Sub

    ''' <summary>
    ''' The grid is cleared before reloading, so a query with no rows leaves nothing stale on
    ''' screen.
    ''' </summary>
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        dgv.DataSource = Nothing
        dgv.Refresh()
        pp_Filldetails_date()
    End Sub

    Private Sub dgv_RowPostPaint(sender As System.Object, e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles dgv.RowPostPaint
        ' Mono repaints a cell whenever its value is set, even to the same number, so the serial is
        ' written only when it changes (else the grid would paint itself without end).
        If e.RowIndex >= 0 AndAlso Not Equals(dgv.Rows(e.RowIndex).Cells(4).Value, dgv.RowCount - e.RowIndex) Then
            dgv.Rows(e.RowIndex).Cells(4).Value = dgv.RowCount - e.RowIndex
        End If
    End Sub

    ''' <summary>
    ''' Down arrow moves into the suggestion list and selects its first row for keyboard picking.
    ''' </summary>
    Private Sub txtname_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtname.KeyDown
        If (e.KeyCode = Windows.Forms.Keys.Down And lstproduct.Items.Count > 0) Then
            lstproduct.Focus()
            lstproduct.Items(0).Selected = True
        End If
    End Sub

    ''' <summary>
    ''' The list stays visible only when focus moved into it, so Down arrow and a mouse pick still
    ''' work.
    ''' </summary>
    Private Sub txtname_Leave(sender As Object, e As System.EventArgs) Handles txtname.Leave
        If lstproduct.Focused = True Then
            Exit Sub
        Else
            lstproduct.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Every keystroke re-queries. Up to 20 patients match when the typed text appears anywhere in
    ''' mobile, name and pid joined together. Empty text or "--Select--" lists the first 20 by name.
    ''' With no match, the list is emptied but keeps its visibility.
    ''' </summary>
    Private Sub txtname_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtname.TextChanged
        lstproduct.Items.Clear()
        Dim dt As New DataTable
        If txtname.Text <> "" And txtname.Text <> "--Select--" Then
            Dim s As String
            s = "where ISNULL(mobile, '') + ISNULL(name, '') + ISNULL(pid, '')  LIKE @search"
            Dim str As String = "Select top 20 id,pid,name,age,mobile from tblpatient  " & s & "  order by ID"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.SelectCommand.Parameters.AddWithValue("@search", "%" & txtname.Text.Trim & "%")
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dt.Rows.Count - 1
                        ' Item text holds the internal patient id. The subitems hold pid, name,
                        ' age and mobile, upper-cased.
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            Else

            End If

        Else
            Dim s As String
            Dim str As String = "Select top 20 id,pid,name,age,mobile from tblpatient   " & s & "  order by name"
            daH.SelectCommand = New SqlClient.SqlCommand(str, con)
            daH.Fill(dt)
            If dt.Rows.Count > 0 Then
                With lstproduct
                    Dim i As Integer
                    For i = 0 To dt.Rows.Count - 1
                        .Items.Add(dt.Rows(i).Item("id"), 0)
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("pid").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("name").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("age").ToString))
                        .Items(.Items.Count - 1).SubItems.Add(UCase(dt.Rows(i).Item("mobile").ToString))
                    Next
                End With
                lstproduct.Visible = True
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter copies the id into txtpatientid, which the patient filter sends. Setting txtname.Text
    ''' fires TextChanged, which shows the list again, so hiding it must come last.
    ''' </summary>
    Private Sub lstproduct_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles lstproduct.KeyDown
        If e.KeyCode = Keys.Enter Then
            If lstproduct.SelectedItems.Count <> 0 Then
                With lstproduct.SelectedItems(0)
                    txtpatientid.Text = .Text
                    txtpid.Text = .SubItems(1).Text
                    txtname.Text = .SubItems(2).Text
                End With
                lstproduct.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Double-click does the same pick as Enter.
    ''' </summary>
    Private Sub lstproduct_MouseDoubleClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles lstproduct.MouseDoubleClick
        If lstproduct.SelectedItems.Count <> 0 Then
            With lstproduct.SelectedItems(0)
                txtpatientid.Text = .Text
                txtpid.Text = .SubItems(1).Text
                txtname.Text = .SubItems(2).Text
            End With
            lstproduct.Visible = False
        End If
    End Sub

    Private Sub lstproduct_Leave(sender As Object, e As System.EventArgs) Handles lstproduct.Leave
        lstproduct.Visible = False
    End Sub

    ''' <summary>
    ''' Collects the id (cell 5) of each row whose "history" cell is not 0, prepending each one to a
    ''' list seeded with "0": ticked rows 12 then 15 give "15,12,0", and none ticked gives "0".
    ''' Confirmation is asked either way.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim var As String
        Dim id As String = "0"
        Dim i As Integer

        For i = 0 To dgv.RowCount - 1
            If Not dgv.Rows(i).Cells("history").Value = 0 Then
                id = dgv.Rows(i).Cells(5).Value & "," & id
            End If
        Next

        var = MsgBox("Do You Want To Delete Data Permanently ?", MsgBoxStyle.YesNo)
        If var = vbYes Then
            PP_Delete(id)
        End If
    End Sub
    Private Sub PP_Delete(ByVal id As String)
        Dim dae As New SqlClient.SqlDataAdapter
        Try
            Dim query As String
            Dim ids() As String = id.Split(","c)
            Dim names As New List(Of String)
            dae.DeleteCommand = New SqlClient.SqlCommand("", con)
            For k As Integer = 0 To ids.Length - 1
                names.Add("@id" & k)
                dae.DeleteCommand.Parameters.AddWithValue("@id" & k, ids(k))
            Next
            query = "delete from tblappointment where id IN (" & String.Join(",", names) & ")"
            dae.DeleteCommand.CommandText = query
            dae.DeleteCommand.ExecuteNonQuery()
            MsgBox("Data Deleted Successfully", MsgBoxStyle.OkOnly)
            pp_Filldetails_date()
        Catch ex As Exception
            MsgBox("Data Not Deleted !", MsgBoxStyle.OkOnly)
        End Try
    End Sub
End Class
