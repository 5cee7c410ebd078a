' A single module holds the program's shared SQL Server connection and cross-form state as public
' fields, plus the helpers forms call to connect, validate input, run SQL, hand out document
' numbers, and fill or clear controls. PP_Create_Connection has to run before the others: every
' helper builds its SqlCommand on the shared con, and the ExecuteNonQuery and ExecuteScalar paths
' need it already open. Document numbers live in Paramtable rows keyed by doc and counter code.
' Get_Param advances and stores the counter inside a transaction, while Get_Param_Sales only
' proposes the next number and Get_Param_Sales_Update writes it back. The validation helpers
' return their result and also leave it in the shared g_validate flag.
Imports System.Data.sqlclient
Module GlobalValues
#Region "Declaration"
    ''' <summary>
    ''' The one connection every helper in this module uses; PP_Create_Connection rewrites its
    ''' connection string and reopens it.
    ''' </summary>
    Public con As New SqlConnection
    Public gMenuItem, AddressStr As String
    Public AddressStrIndex As Integer
    Public BankDetailStr() As String
    Public BankStrIndex As Integer
    Public NewAdd As String
    Public g_sql As String
    Public g_SelectedCode As String
    Public cMsg As String
    Public gofromMdi As String
    Public g_EditedForm As Form
    Public g_pno As String, g_parameter As String
    ''' <summary>
    ''' Overwritten by GF_Validate_Values, PP_Validate_Unique and GF_Greater_Date, so it holds only
    ''' the result of the most recent of those calls.
    ''' </summary>
    Public g_validate As Boolean
    Public Editbool As Boolean
    Public prevpass As Boolean
    Public GodownCode, rform, utype, pic_pno As String
    Public passYN As Boolean
    Public frmname As Form
    Public createnSite, createnitem As Boolean
    Public textctrl As ComboBox
    Public valuecntrl As TextBox
    Public currentdate As String
    Public unsaveddataform As Boolean
    ''' <summary>
    ''' PP_Save puts this value into its primary-key error message, so it should be set to the value
    ''' being saved before that call.
    ''' </summary>
    Public UniqueValue As String
    Public Uid As String
    Public Pwd As String
    Public newtext As String
    Public newvalue As String
    Public newtext2 As String
#End Region
#Region "Create Connection"
    ''' <summary>
    ''' Can be called again to reconnect: the pool for con is cleared and con is closed first, so
    ''' changed server or database settings take effect and no stale pooled connection is reused.
    ''' </summary>
    Public Sub PP_Create_Connection()
        Try
            Dim constr As String
            SqlConnection.ClearPool(con)
            con.Close()
            ' An empty user setting selects Windows authentication (SSPI); otherwise the SQL login
            ' uses the user and password from settings.
            If My.Settings.user = "" Then
                constr = "Server='" & My.Settings.server & "';Database='" & My.Settings.database & "';integrated security=SSPI;"
                con.ConnectionString = constr
                con.Open()
            Else
                constr = "Server='" & My.Settings.server & "';Database='" & My.Settings.database & "';uid=" & My.Settings.user & ";pwd=" & My.Settings.password & ""
                con.ConnectionString = constr
                con.Open()
            End If
        Catch ex As SqlException
            ' On any failure the error is only shown in a message box and con stays closed;
            ' callers are not told, so their later commands fail on their own.
            Select Case ex.Number
                Case -1, 53, 2, 0 'Mono's SqlClient gives 0 where Windows gives these (server not reached)
                    MessageBox.Show("Please Check Network Connection..")
                    Exit Sub
                Case Else
                    MessageBox.Show("General SQL Error Messagge")
            End Select
        Catch Exception As Exception
            ' Non-SQL exceptions are reported through Err.Description, which holds the same
            ' exception's text.
            MsgBox("General SQL Error" & Err.Description.ToCharArray & "", MsgBoxStyle.Critical)
            Exit Sub
        End Try
    End Sub
#End Region
#Region "Data Validate Function "
    ''' <summary>
    ''' The type code picks the rule. NB means not blank after trimming. SE also rejects the
    ''' "--Select--" placeholder. NZ means Val is non-zero ("12abc" gives 12, so True; "abc" gives
    ''' 0, so False). GZ means Val is strictly positive. DT means IsDate accepts it. An unknown code
    ''' returns False because g_validate is reset first.
    ''' </summary>
    Public Function GF_Validate_Values(ByVal validate_val As String, ByVal validate_Type As String) As Boolean
        g_validate = False
        Select Case validate_Type
            Case "NB"
                If Not Trim(validate_val) = "" Then
                    g_validate = True
                Else
                    g_validate = False
                End If
            Case "SE"
                If Not (Trim(validate_val) = "" Or Trim(validate_val) = "--Select--") Then
                    g_validate = True
                Else
                    g_validate = False
                End If
            Case "NZ"
                If Not Val(validate_val) = 0 Then
                    g_validate = True
                Else
                    g_validate = False
                End If
            Case "GZ"
                If Val(validate_val) > 0 Then
                    g_validate = True
                Else
                    g_validate = False
                End If
            Case "DT"
                If IsDate(validate_val) = True Then
                    g_validate = True
                Else
                    g_validate = False
                End If
        End Select
        Return g_validate
    End Function
#End Region
#Region "Duplicate Checking function"
    ''' <summary>
    ''' Returns True when no row in tabNam has tabCol equal to tabVal, and a null value is compared
    ''' as "". Only the value is a parameter; the table and column are spliced into the SQL text, so
    ''' they must be valid identifiers.
    ''' </summary>
    Public Function PP_Validate_Unique(ByVal tabNam As String, ByVal tabCol As String, ByVal tabVal As String) As Boolean
        Dim Da_Dub_chk As New SqlDataAdapter
        Dim Ds_Dub_chk As New DataSet
        g_validate = False
        Dim L_query As String
        L_query = "select " & tabCol & "  From " & tabNam & " Where " & tabCol & "=@tabVal"
        Da_Dub_chk.SelectCommand = New SqlCommand(L_query, con)
        Da_Dub_chk.SelectCommand.Parameters.AddWithValue("@tabVal", If(tabVal, ""))
        Da_Dub_chk.Fill(Ds_Dub_chk)
        If Ds_Dub_chk.Tables(0).Rows.Count = 0 Then
            g_validate = True
        Else
            g_validate = False
        End If
        Return g_validate
    End Function
#End Region
#Region "Greater Date"
    ''' <summary>
    ''' Compares the two strings as text, not as dates, so the result follows date order only when
    ''' both use the same fixed-width year-first layout: "2024-01-10" &gt; "2024-01-09" is True.
    ''' </summary>
    Public Function GF_Greater_Date(ByVal Dtpval As String, ByVal DtpChk_val As String)
        g_validate = False
        If Dtpval > DtpChk_val Then
            g_validate = True
        Else
            g_validate = False
        End If
        Return g_validate
    End Function
#End Region
#Region "Get Value Form Table One Column"
    ''' <summary>
    ''' Returns GetField from the first matching row as a string, or "" when nothing matches; a NULL
    ''' cell also yields "" through ToString. GetField must be a plain column name because the row
    ''' is read back by that name.
    ''' </summary>
    Public Function GF_Get_Value_One(ByVal sTable As String, ByVal SearchInField As String, ByVal SearchValue As String, ByVal GetField As String) As String
        Dim scb As New SqlCommandBuilder
        Dim sReturnValue As String = ""
        Dim sDa As New SqlDataAdapter
        Dim sDs As New DataSet
        sDa.SelectCommand = New SqlCommand("Select " & GetField & " from " & sTable & " where " & SearchInField & "=@SearchValue", con)
        sDa.SelectCommand.Parameters.AddWithValue("@SearchValue", If(SearchValue, ""))
        sDa.Fill(sDs)
        If sDs.Tables(0).Rows.Count > 0 Then
            sReturnValue = sDs.Tables(0).Rows(0).Item(GetField).ToString
        End If
        Return sReturnValue
    End Function
#End Region
#Region "Get Code"
    ''' <summary>
    ''' Next code is MAX(Sfield)+1, e.g. a max of 41 returns "42". On an empty table MAX returns one
    ''' NULL row, which ToString turns into "" and Val into 0, so the result is "1"; non-numeric
    ''' values such as "A12" also read as 0.
    ''' </summary>
    Public Function PP_GetCode(ByVal Sfield As String, ByVal sTable As String) As String
        Dim scb As New SqlCommandBuilder
        Dim sReturnValue As String = ""
        Dim sDa As New SqlDataAdapter
        Dim sDs As New DataSet
        sDa.SelectCommand = New SqlCommand("Select max (" & Sfield & ") " & " from " & sTable & "", con)
        sDa.Fill(sDs)
        If sDs.Tables(0).Rows.Count > 0 Then
            sReturnValue = Val(sDs.Tables(0).Rows(0).Item(0).ToString) + 1
        End If
        Return sReturnValue
    End Function
#End Region

#Region "Account Save Source Code"
    ''' <summary>
    ''' Runs the given SQL text directly on con and never throws: the returned string is the only
    ''' signal of success or failure.
    ''' </summary>
    Public Function PP_Save(ByVal str As String) As String
        Dim scb As New SqlCommandBuilder
        Dim msg As String
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Try
            sda.InsertCommand = New SqlCommand(str, con)
            sda.InsertCommand.ExecuteNonQuery()
            msg = "Your Data Saved Successfully"
        Catch EX As Exception
            msg = Err.Description.ToString
            ' A primary-key violation is recognised by the first 35 characters of the SQL Server
            ' message and replaced with a message naming UniqueValue; any other error returns its
            ' own text.
            If Left(EX.Message, 35) = "Violation of PRIMARY KEY constraint" Then
                msg = "Sorry,Entered " & UniqueValue & " is always exist ! please change the value and try again.."
            End If
        End Try
        Return msg
    End Function
#End Region
#Region "Update"
    ''' <summary>
    ''' Same pattern as PP_Save: the statement runs on con, and success or the exception text comes
    ''' back as the message instead of an exception.
    ''' </summary>
    Public Function PP_Update(ByVal str As String) As String
        Dim scb As New SqlCommandBuilder
        Dim msg As String
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Try
            sda.UpdateCommand = New SqlCommand(str, con)
            sda.UpdateCommand.ExecuteNonQuery()
            msg = "Your Data Saved Successfully"
        Catch EX As Exception
            msg = EX.Message.ToString
        End Try
        Return msg
    End Function
#End Region
#Region "Delete"
    ''' <summary>
    ''' Executes the caller's delete statement as-is; the returned message is the only result, and
    ''' the affected-row count is not checked.
    ''' </summary>
    Public Function PP_Delete(ByVal str As String) As String
        Dim scb As New SqlCommandBuilder
        Dim msg As String
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Try
            sda.DeleteCommand = New SqlCommand(str, con)
            sda.DeleteCommand.ExecuteNonQuery()
            msg = "Your Data Deleted Successfully"
        Catch EX As Exception
            msg = EX.Message.ToString
        End Try
        Return msg
    End Function
#End Region
#Region "s= Get_Param(Me.txtCounterCode.Text, Docname)"
    ''' <summary>
    ''' The UPDLOCK and HOLDLOCK hints keep the Paramtable row locked until tran ends, so a second
    ''' caller inside its own transaction waits here and reads the already-incremented value.
    ''' Example: Nos "0007", countercode "C1", doc "INV" stores "0008" and returns "C1INV0008".
    ''' </summary>
    Public Function Get_Param(ByVal COUNTERCODE As String, ByVal doc As String, ByVal tran As SqlTransaction) As String
        Dim scb As New SqlCommandBuilder
        Dim sqlcom As String
        Dim sreturnvalue As String = ""
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Dim v As String
        v = ""
        sda.SelectCommand = New SqlCommand("Select Nos from Paramtable with (updlock, holdlock) where doc=@doc and countercode=@countercode ", con, tran)
        sda.SelectCommand.Parameters.AddWithValue("@doc", If(doc, ""))
        sda.SelectCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
        sda.Fill(sds)
        If sds.Tables(0).Rows.Count <> 0 Then
            v = sds.Tables(0).Rows(0).Item(0).ToString()
            ' Int drops any fraction and "0000" pads to at least four digits; past 9999 the number
            ' simply grows to five digits.
            v = Format(Int(v) + 1, "0000")
            sqlcom = "update Paramtable set nos=@nos where doc=@doc and countercode=@countercode"
            ' The InsertCommand property only holds the UPDATE command here; it is executed
            ' directly, not through the adapter's Update.
            sda.InsertCommand = New SqlCommand(sqlcom, con, tran)
            sda.InsertCommand.Parameters.AddWithValue("@nos", v)
            sda.InsertCommand.Parameters.AddWithValue("@doc", If(doc, ""))
            sda.InsertCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
            sda.InsertCommand.ExecuteNonQuery()
            sreturnvalue = COUNTERCODE & doc & v
        Else
            ' First use of a doc and counter pair seeds the row with '0001' and hands out that
            ' same number.
            sqlcom = "insert into Paramtable (CounterCode,doc,nos) values (@countercode,@doc,'0001')"
            sda.InsertCommand = New SqlCommand(sqlcom, con, tran)
            sda.InsertCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
            sda.InsertCommand.Parameters.AddWithValue("@doc", If(doc, ""))
            sda.InsertCommand.ExecuteNonQuery()
            sreturnvalue = COUNTERCODE & doc & "0001"
        End If
        Return sreturnvalue
    End Function
#End Region
#Region "s= Get_Param_Sales(Me.txtCounterCode.Text, Docname)"
    ''' <summary>
    ''' Proposes the next sales number without storing it: Nos "0007" returns "INV/8", and
    ''' Paramtable still holds "0007" until Get_Param_Sales_Update writes the number back. The
    ''' counter code is not part of the result.
    ''' </summary>
    Public Function Get_Param_Sales(ByVal COUNTERCODE As String, ByVal doc As String) As String
        Dim scb As New SqlCommandBuilder
        Dim sqlcom As String
        Dim sreturnvalue As String = ""
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Dim v As String
        v = ""
        sda.SelectCommand = New SqlCommand("Select Nos from Paramtable where doc=@doc and countercode=@countercode ", con)
        sda.SelectCommand.Parameters.AddWithValue("@doc", If(doc, ""))
        sda.SelectCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
        sda.Fill(sds)
        If sds.Tables(0).Rows.Count <> 0 Then
            v = sds.Tables(0).Rows(0).Item(0).ToString()
            ' Val turns the stored text into a number, and assigning the sum back to the string
            ' drops the padding, so "0007" becomes "8".
            v = Val(v) + 1
            sreturnvalue = doc & "/" & v
        Else
            ' On first use the row is created with '0001', which already matches the returned
            ' "/1", so here the stored counter advances without a later update.
            sqlcom = "insert into Paramtable (CounterCode,doc,nos) values (@countercode,@doc,'0001')"
            sda.InsertCommand = New SqlCommand(sqlcom, con)
            sda.InsertCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
            sda.InsertCommand.Parameters.AddWithValue("@doc", If(doc, ""))
            sda.InsertCommand.ExecuteNonQuery()
            sreturnvalue = doc & "/" & "1"
        End If
        Return sreturnvalue
    End Function
#End Region
#Region "s= Get_Param_Sales(Me.txtCounterCode.Text, Docname,tran)"
    ''' <summary>
    ''' Same logic as the overload above, but every command is enlisted in tran. ADO.NET rejects
    ''' commands on a connection with a pending transaction unless they carry it, and this version
    ''' takes no row locks.
    ''' </summary>
    Public Function Get_Param_Sales(ByVal COUNTERCODE As String, ByVal doc As String, ByVal tran As SqlTransaction) As String
        Dim scb As New SqlCommandBuilder
        Dim sqlcom As String
        Dim sreturnvalue As String = ""
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Dim v As String
        v = ""
        sda.SelectCommand = New SqlCommand("Select Nos from Paramtable where doc=@doc and countercode=@countercode ", con, tran)
        sda.SelectCommand.Parameters.AddWithValue("@doc", If(doc, ""))
        sda.SelectCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
        sda.Fill(sds)
        If sds.Tables(0).Rows.Count <> 0 Then
            v = sds.Tables(0).Rows(0).Item(0).ToString()
            v = Val(v) + 1
            sreturnvalue = doc & "/" & v
        Else
            sqlcom = "insert into Paramtable (CounterCode,doc,nos) values (@countercode,@doc,'0001')"
            sda.InsertCommand = New SqlCommand(sqlcom, con, tran)
            sda.InsertCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
            sda.InsertCommand.Parameters.AddWithValue("@doc", If(doc, ""))
            sda.InsertCommand.ExecuteNonQuery()
            sreturnvalue = doc & "/" & "1"
        End If
        Return sreturnvalue
    End Function
    ''' <summary>
    ''' Writes lastnos into Nos exactly as given, e.g. "8" taken from "INV/8". If no row matches,
    ''' the UPDATE changes nothing and no error is raised.
    ''' </summary>
    Public Sub Get_Param_Sales_Update(ByVal COUNTERCODE As String, ByVal doc As String, ByVal lastnos As String, ByVal tran As SqlTransaction)
        Dim scb As New SqlCommandBuilder
        Dim sqlcom As String
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        sqlcom = "update Paramtable set nos=@nos where doc=@doc and countercode=@countercode"
        sda.InsertCommand = New SqlCommand(sqlcom, con, tran)
        sda.InsertCommand.Parameters.AddWithValue("@nos", If(lastnos, ""))
        sda.InsertCommand.Parameters.AddWithValue("@doc", If(doc, ""))
        sda.InsertCommand.Parameters.AddWithValue("@countercode", If(COUNTERCODE, ""))
        sda.InsertCommand.ExecuteNonQuery()
    End Sub
#End Region
#Region "s= Get_Param(Me.txtCounterCode.Text, Docname)"
    ''' <summary>
    ''' Wraps Get_Param in its own transaction so the locks are released at Commit. If Get_Param
    ''' throws, the Using block disposes the uncommitted transaction, which rolls back the
    ''' increment. con must be open and must have no other transaction pending.
    ''' </summary>
    Public Function Get_Param(ByVal COUNTERCODE As String, ByVal doc As String) As String
        Dim sreturnvalue As String
        Using tran As SqlTransaction = con.BeginTransaction()
            sreturnvalue = Get_Param(COUNTERCODE, doc, tran)
            tran.Commit()
        End Using
        Return sreturnvalue
    End Function
#End Region
#Region "s=Get_lastParam"
    ''' <summary>
    ''' Returns the stored Nos text unchanged, with no increment and no formatting, or Nothing when
    ''' the pair has no row, because sreturnvalue is never assigned in that case.
    ''' </summary>
    Public Function Get_lastParam(ByVal countercode As String, ByVal doc As String, ByVal tran As SqlTransaction) As String
        Dim scb As New SqlCommandBuilder
        Dim sqlcom As String
        Dim sreturnvalue As String
        Dim sda As New SqlDataAdapter
        Dim sds As New DataSet
        Dim v As String
        sda.SelectCommand = New SqlCommand("Select Nos from Paramtable where doc=@doc and countercode=@countercode ", con, tran)
        sda.SelectCommand.Parameters.AddWithValue("@doc", If(doc, ""))
        sda.SelectCommand.Parameters.AddWithValue("@countercode", If(countercode, ""))
        sda.Fill(sds)
        If sds.Tables(0).Rows.Count <> 0 Then
            sreturnvalue = sds.Tables(0).Rows(0).Item(0).ToString()
        End If
        Return sreturnvalue
    End Function

#End Region
#Region "Combo Fill"
    ''' <summary>
    ''' The combo is rebound only when the query returns rows; an empty result leaves its previous
    ''' DataSource and items in place.
    ''' </summary>
    Public Sub PP_FillCombo(ByVal cmb As ComboBox, ByVal str As String, ByVal display As String, ByVal value As String)
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter
        da.SelectCommand = New SqlCommand(str, con)
        da.Fill(ds)
        If ds.Tables(0).Rows.Count <> 0 Then
            ' DataSource is set before DisplayMember and ValueMember, so the member names must be
            ' columns of the returned table.
            cmb.DataSource = ds.Tables(0)
            cmb.DisplayMember = display
            cmb.ValueMember = value
        End If
    End Sub
#End Region
#Region "Grid Fill"
    ''' <summary>
    ''' Binds the first result table; an empty result still gets bound so the grid shows the query's
    ''' columns.
    ''' </summary>
    Public Sub PP_FillGrid(ByVal DataGridView1 As DataGridView, ByVal str As String)
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter
        da.SelectCommand = New SqlCommand(str, con)
        da.Fill(ds)
        If ds.Tables(0).Rows.Count <> 0 Then
            DataGridView1.DataSource = ds.Tables(0)
        Else
            ' The added blank row gives the user one empty line to work with when the query
            ' returned nothing.
            ds.Tables(0).Rows.Add(ds.Tables(0).NewRow)
            DataGridView1.DataSource = ds.Tables(0)
        End If

    End Sub
#End Region
#Region "Grid Auto Size"
    ''' <summary>
    ''' AutoResizeColumns sizes the columns once for the current content, and AllCells mode then
    ''' keeps resizing them as cell contents change.
    ''' </summary>
    Public Sub PP_DGVAutoResize_Global(ByVal dgv As DataGridView)
        dgv.AutoResizeColumns()
        dgv.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
    End Sub
#End Region
#Region "Text Box suggest"
    ''' <summary>
    ''' Loads every distinct value of column tvalue from table tname into the textbox's
    ''' suggest-and-append list. tvalue must be a plain column name because each row is read back by
    ''' that name.
    ''' </summary>
    Public Sub PP_Textboxsuggest(ByVal txtbox As TextBox, ByVal tvalue As String, ByVal tname As String)
        Dim autocmd As SqlCommand
        Dim autoval As AutoCompleteStringCollection
        Dim autoda As SqlDataAdapter
        Dim autods As DataSet
        Dim i As Integer
        autocmd = New SqlCommand("Select distinct " & tvalue & " from " & tname & "", con)
        autods = New DataSet
        autoda = New SqlDataAdapter(autocmd)
        autoda.Fill(autods)
        autoval = New AutoCompleteStringCollection
        For i = 0 To autods.Tables(0).Rows.Count - 1
            autoval.Add(autods.Tables(0).Rows(i).Item(tvalue).ToString())
        Next
        txtbox.AutoCompleteSource = AutoCompleteSource.CustomSource
        txtbox.AutoCompleteCustomSource = autoval
        txtbox.AutoCompleteMode = AutoCompleteMode.SuggestAppend
    End Sub
#End Region
#Region "NewCode"
    ''' <summary>
    ''' Starts from COUNT(col)+1, which counts only non-null values and is not the highest code,
    ''' then tests candidates with PP_Validate_Unique until one is free. Example: prefix "CUST" with
    ''' 5 rows tries CUST6, and if that exists, CUST7, and so on. Each try costs one query.
    ''' </summary>
    Public Function PP_codeGenerate(ByVal s As String, ByVal col As String, ByVal tbl As String) As String
        Dim n As Integer
        Dim da As New SqlDataAdapter
        Dim ds As New DataSet
        Dim str As String

        str = "select count(" & col & ") from " & tbl & ""
        da.SelectCommand = New SqlCommand(str, con)
        ds = New DataSet
        da.Fill(ds)
        n = CInt(Val(ds.Tables(0).Rows(0).Item(0).ToString))
        n = n + 1
        Do While Not PP_Validate_Unique(tbl, col, s & n)
            n = n + 1
        Loop
        str = s & n
        Return str
    End Function
#End Region
#Region "Valid Combo Values"
    ''' <summary>
    ''' FindString matches the first item that starts with the typed text, ignoring case, so "ab"
    ''' selects an item such as "ABC LTD". Empty text and the "--Select--" placeholder are left
    ''' alone.
    ''' </summary>
    Public Sub PP_ValidComboValue(ByVal cmb As ComboBox)
        Dim n As Integer
        If cmb.Text <> "" And cmb.Text <> "--Select--" Then
            n = cmb.FindString(cmb.Text)
            ' Text with no matching item keeps focus in the combo and opens its list rather than
            ' being cleared.
            If n < 0 Then
                MsgBox("Please Select Only Avilable Value From The List.", MsgBoxStyle.Critical)
                cmb.Focus()
                cmb.DroppedDown = True
                Exit Sub
            End If
            cmb.SelectedIndex = cmb.FindString(cmb.Text)
        End If
    End Sub
#End Region
#Region "Clear All Field Main"
    ''' <summary>
    ''' Walks only three levels: the form's own controls, GroupBoxes on it, and GroupBoxes inside
    ''' those. Panels, tab pages and deeper nesting are not entered. At the top level only TextBoxes
    ''' are cleared, so combos and masked boxes placed directly on the form keep their text.
    ''' </summary>
    Public Sub PP_ClearAllField(ByVal myctrl As Form, ByVal focasfiled As Control)
        Dim cntrl As Control
        Dim mskbox As MaskedTextBox
        Dim txtBox As TextBox
        For Each cntrl In myctrl.Controls
            If TypeOf cntrl Is TextBox Then
                cntrl.Text = ""
                txtBox = CType(cntrl, TextBox)
                ' Each cleared TextBox is also switched to upper-case entry, so later typing is
                ' upper-cased.
                txtBox.CharacterCasing = CharacterCasing.Upper
            End If
            If TypeOf cntrl Is GroupBox Then
                Dim cntrl1, cntrl2 As Control

                For Each cntrl1 In cntrl.Controls

                    If TypeOf cntrl1 Is TextBox Then
                        cntrl1.Text = ""
                        txtBox = CType(cntrl1, TextBox)
                        txtBox.CharacterCasing = CharacterCasing.Upper
                    End If
                    If TypeOf cntrl1 Is ComboBox Then
                        cntrl1.Text = ""
                    End If
                    ' MaskedTextBox derives from TextBoxBase, not TextBox, so the TextBox test
                    ' above does not reach it and it needs its own check.
                    If TypeOf cntrl1 Is MaskedTextBox Then
                        cntrl1.Text = ""
                    End If
                    If TypeOf cntrl1 Is GroupBox Then
                        For Each cntrl2 In cntrl1.Controls

                            If TypeOf cntrl2 Is TextBox Then
                                cntrl2.Text = ""
                                txtBox = CType(cntrl2, TextBox)
                                txtBox.CharacterCasing = CharacterCasing.Upper
                            End If
                            If TypeOf cntrl2 Is ComboBox Then
                                cntrl2.Text = ""
                            End If
                            If TypeOf cntrl2 Is MaskedTextBox Then
                                cntrl2.Text = ""
                            End If
                        Next
                    End If
                Next
            End If
        Next
        ' The given control gets focus only after every level has been cleared.
        focasfiled.Focus()
    End Sub
    ''' <summary>
    ''' Same clearing walk as the overload above, without moving focus.
    ''' </summary>
    Public Sub PP_ClearAllField(ByVal myctrl As Form)
        Dim cntrl As Control
        Dim mskbox As MaskedTextBox
        Dim txtBox As TextBox
        For Each cntrl In myctrl.Controls
            If TypeOf cntrl Is TextBox Then
                cntrl.Text = ""
                txtBox = CType(cntrl, TextBox)
                txtBox.CharacterCasing = CharacterCasing.Upper
            End If
            If TypeOf cntrl Is GroupBox Then
                Dim cntrl1, cntrl2 As Control

                For Each cntrl1 In cntrl.Controls

                    If TypeOf cntrl1 Is TextBox Then
                        cntrl1.Text = ""
                        txtBox = CType(cntrl1, TextBox)
                        txtBox.CharacterCasing = CharacterCasing.Upper
                    End If
                    If TypeOf cntrl1 Is ComboBox Then
                        cntrl1.Text = ""
                    End If
                    If TypeOf cntrl1 Is MaskedTextBox Then
                        cntrl1.Text = ""
                    End If
                    If TypeOf cntrl1 Is GroupBox Then
                        For Each cntrl2 In cntrl1.Controls

                            If TypeOf cntrl2 Is TextBox Then
                                cntrl2.Text = ""
                                txtBox = CType(cntrl2, TextBox)
                                txtBox.CharacterCasing = CharacterCasing.Upper
                            End If
                            If TypeOf cntrl2 Is ComboBox Then
                                cntrl2.Text = ""
                            End If
                            If TypeOf cntrl2 Is MaskedTextBox Then
                                cntrl2.Text = ""
                            End If
                        Next
                    End If
                Next
            End If
        Next
    End Sub
#End Region
#Region "Check Duplication"
    ''' <summary>
    ''' sCondi is raw WHERE-clause text inserted as written; the result is True when at least one
    ''' row matches. GetDataTable replaces dt with the query's first table.
    ''' </summary>
    Public Function PP_CheckDuplicate(ByVal sfiled As String, ByVal stable As String, ByVal sCondi As String) As Boolean
        Dim dt As New DataTable
        Dim SqlSelCmdTxt As String
        SqlSelCmdTxt = "select " & sfiled & " from  " & stable & " where " & sCondi & ""
        dt = GetDataTable(SqlSelCmdTxt, dt)
        If dt.Rows.Count <> 0 Then
            Return (True)
        Else
            Return (False)
        End If
    End Function
#End Region
#Region "Execute Non Query"
    ''' <summary>
    ''' Returns the rows affected by INSERT, UPDATE or DELETE (-1 for other statements); errors are
    ''' rethrown unchanged to the caller.
    ''' </summary>
    Public Function GetExecuteNonQuery(ByVal sqlCommandText As String) As Integer
        Dim intReturnValue As Integer = 0
        Dim sqlcmd As New SqlCommand(sqlCommandText, con)
        sqlcmd.CommandType = CommandType.Text
        Try
            intReturnValue = sqlcmd.ExecuteNonQuery
        Catch Exception As Exception
            Throw
        End Try
        Return intReturnValue
    End Function
#End Region
#Region "Execute Scalar"
    ''' <summary>
    ''' CInt converts the first column of the first row. No rows gives Nothing, which CInt turns
    ''' into 0, but a NULL cell arrives as DBNull and fails the conversion.
    ''' </summary>
    Public Function GetExecuteScalar(ByVal sqlCommandText As String) As Integer
        Dim sqlcmd As New SqlCommand(sqlCommandText, con)
        sqlcmd.CommandType = CommandType.Text
        Dim strScalar As Object
        Try
            strScalar = sqlcmd.ExecuteScalar()
        Catch Exception As Exception
            strScalar = 0
            Throw Exception
        End Try
        Return CInt(strScalar)
    End Function
#End Region
#Region "Get DataTable"
    ''' <summary>
    ''' Delegates to GetDataSet and both replaces the ByRef table and returns it. A command that
    ''' produces no result set yields a new empty DataTable. On error the rows of the table passed
    ''' in are cleared before the exception is rethrown.
    ''' </summary>
    Public Function GetDataTable(ByVal SqlSelectCommandText As String, ByRef dataTable As DataTable) As DataTable
        Try
            Dim sqlcmd As New SqlCommand(SqlSelectCommandText, con)
            Dim sqladapt As New SqlDataAdapter(sqlcmd)
            Dim ds As New DataSet
            ds = GetDataSet(SqlSelectCommandText)
            If ds.Tables.Count > 0 Then
                dataTable = ds.Tables(0)
            Else
                dataTable = New DataTable
            End If
        Catch Exception As Exception
            dataTable.Rows.Clear()
            Throw Exception
        End Try
        Return dataTable
    End Function
#End Region
#Region "Get DataSet"
    ''' <summary>
    ''' Fill opens con itself if it is closed and closes it again afterwards; an already open
    ''' connection is left open.
    ''' </summary>
    Public Function GetDataSet(ByVal SqlSelectCommandText As String) As DataSet
        Dim sqlcmd As New SqlCommand(SqlSelectCommandText, con)
        Dim sqladapt As New SqlDataAdapter(sqlcmd)
        Dim dataSet As DataSet = New DataSet
        Try
            sqladapt.Fill(dataSet)
        Catch Exception As Exception
            Throw Exception
        End Try
        Return dataSet
    End Function
#End Region
#Region "Navigate Website URL"
    ''' <summary>
    ''' A named browser is started as a program with the URL as its argument; if that fails, or no
    ''' browser is named, the URL is opened by the shell with its default handler.
    ''' </summary>
    Public Sub NavigateWebURL(ByVal URL As String, Optional ByVal browser As String = "default")
        If browser <> "default" Then
            Try
                System.Diagnostics.Process.Start(browser, URL)
            Catch Exception As Exception
                System.Diagnostics.Process.Start(URL)
            End Try
        Else
            System.Diagnostics.Process.Start(URL)
        End If
    End Sub
#End Region
#Region "User Log Function"
    ''' <summary>
    ''' Logs str with a text timestamp and the user shown in MDIParent1.Label1. The INSERT has no
    ''' column list, so tbluserlog's columns must be in date, text, user order. Errors are
    ''' swallowed, so a failed log never interrupts the caller, and no value is returned.
    ''' </summary>
    Public Function PP_log(ByVal str As String) As String
        Dim msg As String
        Dim [cdate] As String
        Dim sda As New SqlDataAdapter
        Try
            [cdate] = Date.Now.ToString("yyyy-MM-dd HH:mm:ss")
            sda.InsertCommand = New SqlCommand("insert into tbluserlog values (@logdate,@logtext,@loguser)", con)
            sda.InsertCommand.Parameters.AddWithValue("@logdate", [cdate])
            sda.InsertCommand.Parameters.AddWithValue("@logtext", If(str, ""))
            sda.InsertCommand.Parameters.AddWithValue("@loguser", If(MDIParent1.Label1.Text, ""))
            sda.InsertCommand.ExecuteNonQuery()
        Catch EX As Exception
        End Try
    End Function
#End Region
End Module
