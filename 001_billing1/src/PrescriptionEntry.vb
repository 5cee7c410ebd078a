' Loads a saved prescription into this entry form so it can be viewed and edited, and clears the
' form for a new entry. Both loaders read the patient and header fields from the first result row,
' then turn every row into one line of the medicine grid dgv. Both loaders also hide the patient
' list and relabel the save button as Update; PP_ClearAll sets the label back to Save and leaves
' one blank grid line. All queries run on the shared connection con, and each loader takes the
' prescription id as a string parameter.
Imports System.Data.SqlClient
Partial Public Class PrescriptionEntry
    Inherits System.Windows.Forms.Form

    Friend WithEvents cbaft As System.Windows.Forms.CheckBox
    Friend WithEvents cbmor As System.Windows.Forms.CheckBox
    Friend WithEvents txtunit As System.Windows.Forms.ComboBox
    Friend WithEvents txtcomposition As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txtmid As System.Windows.Forms.TextBox
    Friend WithEvents txtdosage As System.Windows.Forms.ComboBox
    Friend WithEvents cmbthyroid As System.Windows.Forms.ComboBox
    Friend WithEvents txtnotes As System.Windows.Forms.TextBox
    Friend WithEvents cmbarthritis As System.Windows.Forms.ComboBox
    Friend WithEvents cmbdiabetes As System.Windows.Forms.ComboBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents cmbbp As System.Windows.Forms.ComboBox
    Friend WithEvents txtcnotes As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Columns of the medicine grid. Both loaders look up cells by the strings medicine, compo,
    ''' dosage, unit, mor, aft, eve, frequency, intake, duration and did, so these column names must
    ''' stay in step with those strings.
    ''' </summary>
    Friend WithEvents Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents medicine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Compo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dosage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mor As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents aft As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents eve As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Frequency As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Intake As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Duration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents did As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Patient list. Both loaders hide it once a prescription has been filled in.
    ''' </summary>
    Friend WithEvents lstpatient As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pno As System.Windows.Forms.ColumnHeader
    Friend WithEvents PatientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents age As System.Windows.Forms.ColumnHeader
    Friend WithEvents Mobile As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Docks the form inside the MDI parent with no border, then passes the complaints box to
    ''' PP_Textboxsuggest along with the complaints column and the tblprescription table.
    ''' </summary>
    Private Sub PrescriptionEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = MDIParent1
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        PP_Textboxsuggest(txtcomplaints, "complaints", "tblprescription")
    End Sub
    ''' <summary>
    ''' Fills the form from tblprescription, tblpatient and tblpremed for one prescription id. The
    ''' comma joins give one row per tblpremed line, so a prescription with no medicine lines
    ''' returns no rows.
    ''' </summary>
    Sub PP_OldPresDetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        ' a.id is listed before b.* and c.*, so the column read as "id" is the prescription id.
        ' The medicine line's own id comes back under the alias cid.
        Dim sel_query As String = "select a.id,a.patient_id,a.appointment_id,a.complaints,a.edate,b.*,c.*,c.id as 'cid' from tblprescription a ,tblpatient b,tblpremed c where a.patient_id=b.id and a.id=c.headerid and a.id=@id order by c.id asc"
        da.SelectCommand = New SqlClient.SqlCommand(sel_query, con)
        da.SelectCommand.Parameters.AddWithValue("@id", id)
        da.Fill(dt)
        ' Header and patient fields repeat on every row, so only row 0 is read for them.
        If dt.Rows.Count <> 0 Then
            ' In this loader txtaid receives the prescription id.
            txtaid.Text = dt.Rows(0).Item("id").ToString
            txtpatientid.Text = dt.Rows(0).Item("patient_id").ToString
            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            txtcomplaints.Text = dt.Rows(0).Item("complaints").ToString
            lstpatient.Visible = False
            ' Empties the grid first so that loading a second prescription replaces the earlier
            ' lines and does not add to them.
            dgv.RowCount = 0
            For Each dr1 As DataRow In dt.Rows
                With dgv
                    Dim mor As Integer
                    Dim aft As Integer
                    Dim eve As Integer
                    ' The new line is addressed as the last row, Rows.Count - 1, right after it is
                    ' added.
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("medicine").Value = dr1("med")
                    .Rows(.Rows.Count - 1).Cells("compo").Value = dr1("com")
                    .Rows(.Rows.Count - 1).Cells("dosage").Value = dr1("dose")
                    .Rows(.Rows.Count - 1).Cells("unit").Value = dr1("unit")
                    ' Turns each stored flag into 0 or 1 for the checkbox cells. Only a stored 1
                    ' gives a ticked box; any other number, such as 2, gives 0.
                    If dr1("mor") = 1 Then
                        mor = 1
                    Else
                        mor = 0

                    End If
                    If dr1("aft") = 1 Then
                        aft = 1
                    Else
                        aft = 0
                    End If
                    If dr1("eve") = 1 Then
                        eve = 1
                    Else
                        eve = 0
                    End If
                    .Rows(.Rows.Count - 1).Cells("mor").Value = mor
                    .Rows(.Rows.Count - 1).Cells("aft").Value = aft
                    .Rows(.Rows.Count - 1).Cells("eve").Value = eve
                    .Rows(.Rows.Count - 1).Cells("frequency").Value = dr1("freq")
                    .Rows(.Rows.Count - 1).Cells("intake").Value = dr1("intake")
                    .Rows(.Rows.Count - 1).Cells("duration").Value = dr1("duration")
                    ' Stores the tblpremed row id of each line in the hidden did column.
                    .Rows(.Rows.Count - 1).Cells("did").Value = dr1("cid")
                End With
            Next
            PP_DGVAutoResize_Global(dgv)
            ' Relabels the save button so the form shows that an existing prescription is open.
            btnsave.Text = "Update (Ctrl + S)"
        Else
            PP_Filldetails_frmpatientdetails(id)

        End If
    End Sub
    ''' <summary>
    ''' Loads a prescription with its appointment, patient and medicine lines through inner joins. A
    ''' row only comes back when all four tables match, so a prescription with no appointment or no
    ''' medicine lines returns nothing. In that case the form is left exactly as it was, because
    ''' there is no Else branch.
    ''' </summary>
    Sub PP_Filldetails(ByVal id As String)
        Dim dt As New DataTable
        Dim da As New SqlDataAdapter
        ' Ids that would clash are renamed (cid, Expr2 to Expr5), so the plain "id" column here is
        ' tblappointment.id. The headerid column from tblpremed carries the prescription id.
        Dim sel_query As String = "SELECT tblappointment.id, tblappointment.patient_id, tblappointment.adate, tblappointment.atime, tblappointment.notes, tblappointment.clinical_notes, tblappointment.bstatus, tblappointment.Pstatus, tblappointment.amount, tblappointment.mode, tblappointment.d_status, tblappointment.thyroid, tblappointment.bp, tblappointment.diabetes, tblappointment.arthritis, tblpremed.id AS cid, tblpremed.headerid, tblpremed.med,tblpremed.com, tblpremed.dose,tblpremed.unit,tblpremed.mor, tblpremed.aft,tblpremed.eve,tblpremed.freq, tblpremed.intake, tblpremed.duration, tblpatient.id AS Expr2, tblpatient.edate, tblpatient.pid, tblpatient.name, tblpatient.mobile, tblpatient.gender, tblpatient.age, tblpatient.adress, tblprescription.id AS Expr3, tblprescription.patient_id AS Expr4, tblprescription.appointment_id, tblprescription.edate AS Expr5,tblprescription.complaints FROM tblappointment INNER JOIN tblprescription ON tblappointment.id = tblprescription.appointment_id INNER JOIN tblpatient ON tblprescription.patient_id = tblpatient.id INNER JOIN tblpremed ON tblprescription.id = tblpremed.headerid where tblprescription.id=@id"
        da.SelectCommand = New SqlClient.SqlCommand(sel_query, con)
        da.SelectCommand.Parameters.AddWithValue("@id", id)
        da.Fill(dt)
        If dt.Rows.Count <> 0 Then
            txtheaderid.Text = dt.Rows(0).Item("headerid").ToString
            ' Unlike PP_OldPresDetails, txtaid gets the appointment id here, while txtheaderid
            ' gets the prescription id.
            txtaid.Text = dt.Rows(0).Item("id").ToString
            txtpatientid.Text = dt.Rows(0).Item("patient_id").ToString
            txtpid.Text = dt.Rows(0).Item("pid").ToString
            txtname.Text = dt.Rows(0).Item("name").ToString
            txtage.Text = dt.Rows(0).Item("age").ToString
            txtgender.Text = dt.Rows(0).Item("gender").ToString
            txtaddress.Text = dt.Rows(0).Item("adress").ToString
            txtmobile.Text = dt.Rows(0).Item("mobile").ToString
            txtnotes.Text = dt.Rows(0).Item("notes").ToString
            txtcnotes.Text = dt.Rows(0).Item("clinical_notes").ToString
            txtadate.Text = dt.Rows(0).Item("adate").ToString
            txtatime.Text = dt.Rows(0).Item("atime").ToString
            ' Sets the combo box text directly, so a stored value that is not in the drop-down
            ' list still shows.
            cmbbp.Text = dt.Rows(0).Item("bp").ToString
            cmbdiabetes.Text = dt.Rows(0).Item("diabetes").ToString
            cmbarthritis.Text = dt.Rows(0).Item("arthritis").ToString
            cmbthyroid.Text = dt.Rows(0).Item("thyroid").ToString
            txtcomplaints.Text = dt.Rows(0).Item("complaints").ToString
            lstpatient.Visible = False
            ' Clears the lines from any earlier load before the rows are rebuilt.
            dgv.RowCount = 0
            For Each dr1 As DataRow In dt.Rows
                With dgv
                    Dim mor As Integer
                    Dim aft As Integer
                    Dim eve As Integer
                    .Rows.Add()
                    .Rows(.Rows.Count - 1).Cells("medicine").Value = dr1("med")
                    .Rows(.Rows.Count - 1).Cells("compo").Value = dr1("com")
                    .Rows(.Rows.Count - 1).Cells("dosage").Value = dr1("dose")
                    .Rows(.Rows.Count - 1).Cells("unit").Value = dr1("unit")
                    ' Same 0/1 mapping as in PP_OldPresDetails: only a stored 1 ticks the box.
                    If dr1("mor") = 1 Then
                        mor = 1
                    Else
                        mor = 0

                    End If
                    If dr1("aft") = 1 Then
                        aft = 1
                    Else
                        aft = 0
                    End If
                    If dr1("eve") = 1 Then
                        eve = 1
                    Else
                        eve = 0
                    End If
                    .Rows(.Rows.Count - 1).Cells("mor").Value = mor
                    .Rows(.Rows.Count - 1).Cells("aft").Value = aft
                    .Rows(.Rows.Count - 1).Cells("eve").Value = eve
                    .Rows(.Rows.Count - 1).Cells("frequency").Value = dr1("freq")
                    .Rows(.Rows.Count - 1).Cells("intake").Value = dr1("intake")
                    .Rows(.Rows.Count - 1).Cells("duration").Value = dr1("duration")
                    .Rows(.Rows.Count - 1).Cells("did").Value = dr1("cid")
                End With
            Next
            ' Column widths are fitted once, after all the lines are in the grid.
            PP_DGVAutoResize_Global(dgv)
            btnsave.Text = "Update (Ctrl + S)"

        End If

    End Sub
    ''' <summary>
    ''' Resets every input, including the eye examination and refraction fields that neither loader
    ''' fills. It returns the form to new-entry mode.
    ''' </summary>
    Private Sub PP_ClearAll()
        txtheaderid.Clear()
        txtaid.Clear()
        txtpatientid.Clear()
        txtpid.Clear()
        txtname.Clear()
        txtage.Clear()
        txtgender.Clear()
        txtaddress.Clear()
        txtmobile.Clear()
        txtnotes.Clear()
        txtcnotes.Clear()
        txtadate.Clear()
        txtatime.Clear()
        cmbbp.ResetText()
        cmbdiabetes.ResetText()
        cmbarthritis.ResetText()
        cmbthyroid.ResetText()
        txtcomplaints.Clear()
        txthistory.Clear()
        txtas_re.Clear()
        txtas_le.Clear()
        txtfandus_re.Clear()
        txtfandus_le.Clear()
        txtdiagnosis.Clear()
        txtdiagnosis_le.Clear()
        txtinvestigation.Clear()
        cmbvision_re.ResetText()
        cmbvision_le.ResetText()
        txtiop_re.Clear()
        txtiop_le.Clear()
        txtal_re.Clear()
        txtal_le.Clear()
        txtk1_re.Clear()
        txtk1_le.Clear()
        txtk2_re.Clear()
        txtk2_le.Clear()
        txtiol_re.Clear()
        txtiol_le.Clear()
        cmbvnspec_re.ResetText()
        cmbvnspec_le.ResetText()
        cmbbcua_re.ResetText()
        cmbbcua_le.ResetText()
        txtref_sph_re.Clear()
        txtref_sph_le.Clear()
        txtref_cyl_re.Clear()
        txtref_cyl_le.Clear()
        txtref_axis_re.Clear()
        txtref_axis_le.Clear()
        txtref_vn_re.Clear()
        txtref_vn_le.Clear()
        txtadvice.Clear()
        txtsph_re.Clear()
        txtsph_le.Clear()
        txtsph_na.Clear()
        txtcyl_re.Clear()
        txtcyl_le.Clear()
        txtcyl_na.Clear()
        txtaxis_re.Clear()
        txtaxis_le.Clear()
        txtaxis_na.Clear()
        txtvn_re.Clear()
        txtvn_le.Clear()
        txtvn_na.Clear()
        ' Relabels the button from Update back to Save, undoing what the loaders set.
        btnsave.Text = "Save (Ctrl + S)"

        ' The grid is unbound before RowCount is set to 0, because a DataGridView throws when
        ' RowCount is changed while a DataSource is attached.
        dgv.DataSource = Nothing
        dgv.RowCount = 0
        dgv.Refresh()
        ' Leaves exactly one empty line for typing, with empty strings in its first three cells.
        dgv.Rows.Add("", "", "")

        ' Puts the cursor in the patient name box, ready for the next entry.
        txtname.Focus()
    End Sub

End Class
