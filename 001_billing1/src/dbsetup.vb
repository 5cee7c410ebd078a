' Sets up the SQL Server database this program reads, using the server and database names typed
' into the form. Button3 runs three steps in order. It creates the database through master, runs
' the script in txtquery against it, saves the form values to My.Settings and then creates the
' report stored procedures. Each step has its own Try, so a failed step shows a message and the
' later steps still run. The load handler fills the text boxes from the same settings, and Button1
' saves them without contacting the server.
Imports System.Data.SqlClient
Public Class dbsetup
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' The target database may not exist yet, so this connection goes to master; with
        ' Pooling=False, closing it releases the physical connection.
        Dim conn As SqlConnection = New SqlConnection("Data Source='" & txtserver.Text & "';Initial Catalog=master;Integrated Security=True;Pooling=False")

        'connetion to defalt master database

        Dim query As String = "CREATE database [" & txtdatabase.Text.Replace("]", "]]") & "]"
        ' The name is bracket-quoted with any ']' doubled, so a name typed as a]b is sent as
        ' [a]]b] and stays one identifier.
        Dim cmd As SqlCommand = New SqlCommand(query, conn)

        'create my database'
        Try
            ' If CREATE DATABASE fails, for example because the database already exists, the Catch
            ' only reports it and execution continues to the table script.
            cmd.Connection.Open()
            cmd.ExecuteNonQuery()
            cmd.Connection.Close()

        Catch
            MsgBox("Already installed database," & New String(Err.Description) & "", MsgBoxStyle.Critical)
        Finally
            ' Runs whether or not the CREATE succeeded, so the master connection is closed before
            ' the next step.
            conn.Close()
        End Try

        'create table in my database'
        Try
            ' This connection names the new database as its catalog, so the script in txtquery
            ' runs inside it; Using disposes the connection even when ExecuteNonQuery throws.
            Using connection2 As SqlConnection = New SqlConnection("Data Source='" & txtserver.Text & "';Initial Catalog='" & txtdatabase.Text & "';Integrated Security=True;Pooling=False")
            ' The whole text box is sent as one batch, so the script cannot use GO separators,
            ' which only client tools understand.
            Dim m2 = "" & txtquery.Text & ""
            Dim cmd2 As SqlCommand = New SqlCommand(m2, connection2)
            cmd2.Connection.Open()
            cmd2.ExecuteNonQuery()
            cmd2.Connection.Close()
            End Using


        Catch
            ' Every error in this block shows this same text, including syntax errors in the
            ' script, so only Err.Description tells the causes apart.
            MsgBox(" Table Already Created" & New String(Err.Description) & "", MsgBoxStyle.Critical)
        End Try


        ' The values are saved whether or not the steps above succeeded; dbsetup_Load reads them
        ' back. User and password are stored, but the connections built here use Integrated
        ' Security and do not read them.
        My.Settings.server = txtserver.Text
        My.Settings.database = txtdatabase.Text
        My.Settings.user = txtuser.Text
        My.Settings.password = txtpswd.Text
        My.Settings.Save()

        ' All six commands below share the one connection scon, so opening it once through
        ' scon3.Connection serves them all.
        Try
            'create stored procedures'
            Using scon As SqlConnection = New SqlConnection("Data Source='" & txtserver.Text & "';Initial Catalog='" & txtdatabase.Text & "';Integrated Security=True;Pooling=False")
            ' Returns five result sets for one @intid, in this order: receipts with payment modes,
            ' the admission joined to patient, doctor, ward, bed, user, hospital and TPA, the
            ' itemized billing lines ordered by intime, the refund total, and the discharge rows.
            ' ISNULL makes the refund total 0 when no refund exists. tblhospital has no join
            ' condition, so each of its rows is paired with the admission row.
            Dim sq0 As String = "CREATE PROCEDURE [SPPUBLISHER_details] @intid int AS BEGIN select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,a.paymentdesc,b.amount,b.mode,b.remarks from tblreceipt_header a, tblreceipt_PaymentMode b where a.rh_id=b.rh_id and a.RefID=@intid order by entrydate asc select top 10 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.letterdate,a.mlc,b.title,b.dmy,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.aadhar,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.userid,g.hdname,g.department,g.degree,i.tpaname,h.hospitalname,h.hospitaladress,h.phoneno,h.regno,h.apppath,a.subtotal,a.disper,a.Disamt,a.total,a.dischargedate from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tbluser f,tblhospital_doctors g,tblhospital h,tbltpacompany i where a.patient_id=b.id and a.kp=g.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.user_id=f.id and a.incco=i.tpaid and a.IPD_ID=@intid select head,descrip,qty,rate,amount,unit,headnote,ipdihcode,intime,outtime FROM tblIpdBillingDetails where IPD_ID=@intid order by  intime asc SELECT ISNULL(sum(refundamt), 0) as refundamt  FROM tblipdrefund where IPD_ID=@intid SELECT [disid],[user_id],[entrydate],[IPD_ID],[distype],[disno],[doctors] FROM tblipddischarge where IPD_ID=@intid END"
            Dim scon0 As SqlCommand = New SqlCommand(sq0, scon)

            ' Same as SPPUBLISHER_details except for the billing set, which groups lines and sums
            ' qty and amount. Two lines with the same head, rate, unit, descrip, headnote and
            ' ipdihcode, each with qty 1 and amount 100, come back as one line with qty 2 and
            ' amount 200, without intime.
            Dim sq As String = "CREATE PROCEDURE [SPPUBLISHER] @intid int AS BEGIN select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,a.paymentdesc,b.amount,b.mode,b.remarks from tblreceipt_header a, tblreceipt_PaymentMode b where a.rh_id=b.rh_id and a.RefID=@intid order by entrydate asc select top 10 a.IPD_ID,a.patient_id,a.SN,a.admit,a.discharge,a.doa,a.mrd,a.incco,a.incsno,a.area,a.letterno,a.letterdate,a.mlc,b.title,b.dmy,b.pid,b.name,b.mobile,b.gender,b.age, b.adress,b.father,b.dob,b.occupation,b.marital,b.religion,b.aadhar,c.docname,c.docaddress,c.doccontact,d.wname,e.bname,f.userid,g.hdname,g.department,g.degree,i.tpaname,h.hospitalname,h.hospitaladress,h.phoneno,h.regno,h.apppath,a.subtotal,a.disper,a.Disamt,a.total,a.dischargedate from tblIPD_Header a,tblpatient b,tbldoctor c,tblward d,tblbed e,tbluser f,tblhospital_doctors g,tblhospital h,tbltpacompany i where a.patient_id=b.id and a.kp=g.hdid and a.refby=c.docid and a.ward=d.wid and a.bed=e.bedid and a.user_id=f.id and a.incco=i.tpaid and a.IPD_ID=@intid select distinct head,descrip,sum(qty) as qty,rate,SUM(amount) as amount,unit,headnote,ipdihcode FROM tblIpdBillingDetails where IPD_ID=@intid  group by head,rate,unit,descrip,headnote,ipdihcode SELECT ISNULL(sum(refundamt), 0) as refundamt  FROM tblipdrefund where IPD_ID=@intid SELECT [disid],[user_id],[entrydate],[IPD_ID],[distype],[disno],[doctors] FROM tblipddischarge where IPD_ID=@intid END"
            Dim scon1 As SqlCommand = New SqlCommand(sq, scon)

            ' Returns the invoice header joined with its detail lines, hospital, doctor, patient
            ' and TPA rows, then the receipts whose headerid equals @intid.
            Dim sq1 As String = "create PROCEDURE [opdtestbill] @intid int AS BEGIN select * from tblOPDInvoiceHeader a, tblOPDInvoiceDetails b, tblhospital c,tblhospital_doctors d,tblpatient e,tbltpacompany f where a.id=b.headerid and a.clientid=e.id and a.f1=d.hdid and a.f3=f.tpaid and a.id=@intid SELECT * FROM tblOPDInvoicereceipt where headerid=@intid end"
            Dim scon2 As SqlCommand = New SqlCommand(sq1, scon)

            ' @rhid selects one receipt with its payment modes. @intid selects the admission with
            ' its patient, doctor and TPA rows.
            Dim sq2 As String = "CREATE PROCEDURE [IPDRECEIPT] @intid int,@rhid int AS BEGIN select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,a.paymentdesc,b.amount,b.mode,b.remarks from tblreceipt_header a, tblreceipt_PaymentMode b where a.rh_id=b.rh_id and b.rh_id=@rhid SELECT * FROM tblpatient a,tblIPD_Header b,tblhospital c,tblhospital_doctors d,tbltpacompany e  where b.incco=e.tpaid and b.kp=d.hdid and a.id=b.patient_id and b.IPD_ID=@intid END"
            Dim scon3 As SqlCommand = New SqlCommand(sq2, scon)

            ' Takes only @ipdid and does not read tblipddischarge, so the discharge heads, ordered
            ' by sno, and the medicines, ordered by f1, can be returned before any discharge
            ' record exists.
            Dim sq3 As String = "Create PROCEDURE [dischargesummary_preview] @ipdid int AS BEGIN select a.title,a.dmy,a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.mlc,d.dsnhead,d.dsndisc,wname,bname,g.hospitalname,g.hospitaladress,g.phoneno,g.regno,g.apppath,g.pretype,g.pretop,g.prebottom from tblpatient a,tblIPD_Header b,tblipddischarge_heads d,tblward e,tblbed f,tblhospital g where b.ward=e.wid and b.bed=f.bedid and a.id=b.patient_id and b.IPD_ID=d.headerid and b.IPD_ID=@ipdid order by d.sno asc select id,med,com,dose,unit,mor,aft,eve,freq,intake,duration,f1,f2,f3,headerid from tblipddischargemed where headerid= @ipdid order by f1 asc END"
            Dim scon4 As SqlCommand = New SqlCommand(sq3, scon)

            ' Unlike the preview procedure, this one inner-joins tblipddischarge on ipd_id, so its
            ' first result set is empty until a discharge row exists for the admission.
            Dim sq4 As String = "CREATE PROCEDURE [dbo].[dischargesummary] @ipdid int,@disid int AS BEGIN select a.title,a.dmy,a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.mlc,c.disid,c.user_id,c.disno,c.entrydate,c.txt1,c.txt2,c.txt3,c.txt4,c.txt5,c.txt6,c.txt7,c.txt8,c.txt9,c.txt10,c.distype, c.doctors, d.dsnhead, d.dsndisc,wname,bname,g.hospitalname,g.hospitaladress,g.phoneno,g.regno,g.apppath,g.pretype,g.pretop,g.prebottom from tblpatient a,tblIPD_Header b,tblipddischarge c,tblipddischarge_heads d,tblward e,tblbed f,tblhospital g where b.ward=e.wid and b.bed=f.bedid and a.id=b.patient_id and b.IPD_ID=c.ipd_id and c.ipd_id=d.headerid and b.IPD_ID=@ipdid order by d.sno asc select id,med,com,dose,unit,mor,aft,eve,freq,intake,duration,f1,f2,f3,headerid from tblipddischargemed where headerid= @ipdid order by f1 asc END"
            Dim scon5 As SqlCommand = New SqlCommand(sq4, scon)


            ' The procedures are created in this order. The first CREATE that fails, for example
            ' because that procedure already exists, jumps to the Catch, and every procedure after
            ' it is skipped.
            scon3.Connection.Open()
            scon3.ExecuteNonQuery()
            scon1.ExecuteNonQuery()
            scon2.ExecuteNonQuery()
            scon0.ExecuteNonQuery()
            scon4.ExecuteNonQuery()
            scon5.ExecuteNonQuery()
            scon3.Connection.Close()
            End Using

        Catch
            MsgBox("Error :" & New String(Err.Description) & "", MsgBoxStyle.Critical)
        End Try

        Dim a As String


        ' This prompt appears whether or not the steps above failed. Yes ends the whole
        ' application with End, so the next start reads the newly saved settings; No leaves the
        ' form open.
        a = MsgBox("Data Updated... Please Restart the software.", vbYesNo)
        If a = vbYes Then
            End
        End If
    End Sub


    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs)

        Dim a As String
        ' After confirmation, creates dbo.SPPUBLISHER, dbo.IPDRECEIPT and dbo.dischargesummary in
        ' a shorter form. SPPUBLISHER returns four result sets, with no hospital, doctor or
        ' discharge columns.
        a = MsgBox("Do You Want To Delete Data Permanently ?", vbYesNo)
        If a = vbYes Then
            Try
                Dim conn As SqlConnection = New SqlConnection("Data Source='" & txtserver.Text & "';Initial Catalog=master;Integrated Security=True;Pooling=False")
                Dim a11 As String = "Data Source='" & txtserver.Text & "';Initial Catalog='" & txtdatabase.Text & "';Integrated Security=True;Pooling=False"
                Dim connection1 As SqlConnection = New SqlConnection(a11)

                'create stored procedures for test
                Dim sq As String = "CREATE PROCEDURE [dbo].[SPPUBLISHER] @intid int AS BEGIN select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,a.paymentdesc,b.amount,b.mode,b.remarks from tblreceipt_header a, tblreceipt_PaymentMode b where a.rh_id=b.rh_id and a.RefID=@intid order by entrydate asc SELECT * FROM tblpatient a,tblIPD_Header b where a.id=b.patient_id and b.IPD_ID=@intid select distinct head,descrip,sum(qty) as qty,rate,SUM(amount) as amount,unit FROM tblIpdBillingDetails where IPD_ID = @intid group by head,rate,unit,descrip SELECT ISNULL(sum(refundamt), 0) as refundamt  FROM tblipdrefund where IPD_ID=@intid END"
                Dim sq1 As String = "CREATE PROCEDURE [dbo].[IPDRECEIPT] @intid int,@rhid int AS BEGIN select a.rh_id,a.USER_ID,a.entrydate,a.rec_sn,a.paymentdesc,b.amount,b.mode,b.remarks from tblreceipt_header a, tblreceipt_PaymentMode b where a.rh_id=b.rh_id and b.rh_id=@rhid SELECT * FROM tblpatient a,tblIPD_Header b where a.id=b.patient_id and b.IPD_ID=@intid END"
                Dim sq2 As String = "CREATE PROCEDURE [dbo].[dischargesummary] @ipdid int,@disid int AS BEGIN select a.title,a.dmy,a.pid,a.name,a.mobile,a.gender,a.age,a.adress,a.father,a.dob,a.occupation,a.marital,a.religion,b.IPD_ID,b.SN,b.patient_id,b.admit,b.discharge,b.dischargedate,c.disid,c.user_id,c.entrydate,c.txt1,c.txt2,c.txt3,c.txt4,c.txt5,c.txt6,c.txt7,c.txt8,c.txt9,c.txt10,c.distype, c.doctors, d.dsnhead, d.dsndisc from tblpatient a,tblIPD_Header b,tblipddischarge c,tblipddischarge_heads d where a.id=b.patient_id and b.IPD_ID=c.ipd_id and c.ipd_id=d.headerid and b.IPD_ID=@ipdid select id,med,com,dose,unit,mor,aft,eve,freq,intake,duration,f1,f2,f3,headerid from tblipddischargemed where headerid= @ipdid END"

                Dim scon As SqlCommand = New SqlCommand(sq, connection1)
                Dim scon1 As SqlCommand = New SqlCommand(sq1, connection1)
                Dim scon2 As SqlCommand = New SqlCommand(sq2, connection1)

                ' The three commands share connection1, so one Open serves them all. A CREATE that
                ' fails, for example on a database where Button3 already made these procedures,
                ' skips the ones after it.
                scon.Connection.Open()
                scon.ExecuteNonQuery()
                scon1.ExecuteNonQuery()
                scon2.ExecuteNonQuery()
                scon.Connection.Close()
                MsgBox("Test Database Updated Successfully", MsgBoxStyle.Information)


            Catch
                MsgBox("Error :" & New String(Err.Description) & "", MsgBoxStyle.Critical)
            End Try
            Exit Sub
        End If
    End Sub


    Private Sub dbsetup_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Makes the form a child of MDIParent1, so it shows inside the main window.
        MdiParent = MDIParent1
        ' Shows the previously saved values, so the setup steps and Save start from the current
        ' configuration.
        txtserver.Text = My.Settings.server
        txtdatabase.Text = My.Settings.database
        txtuser.Text = My.Settings.user
        txtpswd.Text = My.Settings.password
    End Sub


    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Saves the four values without connecting to the server or running any SQL.
        My.Settings.server = txtserver.Text
        My.Settings.database = txtdatabase.Text
        My.Settings.user = txtuser.Text
        My.Settings.password = txtpswd.Text
        My.Settings.Save()
        MsgBox("Saved.")

    End Sub

    Private Sub btngetlicdetails_Click(sender As System.Object, e As System.EventArgs) Handles btngetlicdetails.Click

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' GroupBox2 stays hidden until Button2 is pressed; LinkLabel1 hides it again.
        GroupBox2.Visible = True
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        GroupBox2.Visible = False
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Registration is closed first, then passed to MDIParent1.PP_Show.
        Registration.Close()
        MDIParent1.PP_Show(Registration)
    End Sub

    Private Sub txtquery_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtquery.TextChanged

    End Sub
End Class
