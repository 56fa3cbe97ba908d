' Loads rows of Tbl_db from the db.mdb Access file in the application folder into the DGVS grid
' and into a RptSherkat report. The rows are either the whole table, a query typed into
' Fcode.txtSQL, or the rows matching one column picked in cmbSearch. showINF and BtnSearch_Click
' each fill a DataSet, bind DGVS to its Tbl_db table and give that same DataSet to a new report in
' FrmReport's viewer, so the grid and the report show the same rows. bolStatus must be set before
' showINF runs to choose the custom query.
Imports System.Data.OleDb

Public Class FrmSearch
    Private ObjCon_Search As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.mdb")
    Dim da As OleDbDataAdapter
    ''' <summary>
    ''' Shared by every search; Clear empties it before each fill so results from earlier searches
    ''' do not pile up.
    ''' </summary>
    Dim ds As New DataSet
    Dim strSql As String
    Public strQ As String
    Public bolStatus As Boolean
    Private Sub FrmSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        showINF()
        DGVS.ReadOnly = True
        ' Setting the index raises cmbSearch_SelectedIndexChanged, which hides both extra combos
        ' for index 0; cmbGroup gets its first item so a group search always has a value.
        cmbSearch.SelectedIndex = 0
        cmbGroup.SelectedIndex = 0
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            ' Cleared first because adding a second binding for the grid's DataSource property
            ' throws.
            DGVS.DataBindings.Clear()
            ds.Clear()
            Dim strValue As String = txtSearch.Text
            ' Indexes must match the order of cmbSearch's items; indexes 5 and 6 take their value
            ' from cmbMonth and cmbGroup instead of the text box. Any other index leaves strSql as
            ' the previous search left it.
            Select Case cmbSearch.SelectedIndex
                Case 0
                    strSql = "Select * From Tbl_db Where NumFact=?"
                Case 1
                    strSql = "Select * From Tbl_db Where NameCustomer=?"
                Case 2
                    strSql = "Select * From Tbl_db Where City=?"
                Case 3
                    strSql = "Select * From Tbl_db Where Masoolpey=?"
                Case 4
                    strSql = "Select * From Tbl_db Where MasoolNasb=?"
                Case 5
                    strSql = "Select * From Tbl_db Where [Month]=?"
                    strValue = cmbMonth.Text
                Case 6
                    strSql = "Select * From Tbl_db Where [Group]=?"
                    strValue = cmbGroup.Text
                Case 7
                    strSql = "Select * From Tbl_db Where Adr=?"
                Case 8
                    strSql = "Select * From Tbl_db Where Mobile=?"
                Case 9
                    strSql = "Select * From Tbl_db Where Tell=?"
                Case 10
                    strSql = "Select * From Tbl_db Where [Date]=?"
                Case 11
                    strSql = "Select * From Tbl_db Where Other=?"
            End Select
            da = New OleDbDataAdapter(strSql, ObjCon_Search)
            ' OLE DB parameters are positional, so the "?" name is ignored and strValue fills the
            ' single placeholder; for example, index 8 with text 0912 runs Mobile=? with '0912'.
            da.SelectCommand.Parameters.AddWithValue("?", strValue)
            If ObjCon_Search.State = ConnectionState.Closed Then ObjCon_Search.Open()
            da.Fill(ds, "Tbl_db")
            ObjCon_Search.Close()
            Dim r As New RptSherkat
            r.SetDataSource(ds)
            FrmReport.CrystalReportViewer1.ReportSource = r
            DGVS.DataBindings.Add(New Binding("datasource", ds, "Tbl_db"))
        Catch ex As Exception
            MessageBox.Show(ex.Message, "کانفیگ نرم افزاری", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Finally
            ' Closes the connection again for the case where Fill throws before the explicit Close
            ' is reached.
            ObjCon_Search.Close()
        End Try
    End Sub
    Public Sub showINF()
        Try
            ' False loads the whole table; True runs the text in Fcode.txtSQL as the query.
            If bolStatus = False Then
                strQ = "Select * From Tbl_db"
            Else
                strQ = Fcode.txtSQL.Text
            End If
            ' These locals hide the form's fields of the same names, so this load leaves the
            ' search DataSet untouched.
            Dim ObjCon As New OleDbConnection
            Dim da As New OleDbDataAdapter
            Dim ds As New DataSet
            ObjCon.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\db.mdb"
            ds.Clear()
            DGVS.DataBindings.Clear()
            DGVS.ReadOnly = True
            da.SelectCommand = New OleDbCommand
            da.SelectCommand.Connection = ObjCon
            da.SelectCommand.CommandType = CommandType.Text
            da.SelectCommand.CommandText = strQ
            ObjCon.Open()
            Try
                da.Fill(ds, "Tbl_db")
            Finally
                ObjCon.Close()
            End Try
            DGVS.DataBindings.Add(New Binding("datasource", ds, "Tbl_db"))
            Dim r As New RptSherkat
            r.SetDataSource(ds)
            FrmReport.CrystalReportViewer1.ReportSource = r
            ' Columns are looked up by name, so a custom query that omits any of these columns
            ' makes the lookup return Nothing; the exception reaches the message box and the
            ' remaining headers stay unset.
            DGVS.Columns("ID").Visible = False
            DGVS.Columns("NumFact").HeaderText = "شماره فاکتور"
            DGVS.Columns("NameCustomer").HeaderText = "نام مشتری"
            DGVS.Columns("City").HeaderText = "شهر"
            DGVS.Columns("MasoolPey").HeaderText = "مسئول پرداخت"
            DGVS.Columns("MasoolNasb").HeaderText = "مسئول نصب"
            DGVS.Columns("Month").HeaderText = "ماه ارسال سفارش"
            DGVS.Columns("Group").HeaderText = "گروه"
            DGVS.Columns("Adr").HeaderText = "آدرس"
            DGVS.Columns("Mobile").HeaderText = "موبایل"
            DGVS.Columns("Tell").HeaderText = "تلفن"
            DGVS.Columns("Date").HeaderText = "تاریخ"
            DGVS.Columns("Other").HeaderText = "دیگر"

        Catch ex As Exception
            MessageBox.Show(ex.Message, "کانفیگ نرم افزاری", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Sub BtnRefr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefr.Click
        showINF()
    End Sub

    Private Sub BtnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnd.Click
        Me.Close()
    End Sub

    Private Sub cmbSearch_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSearch.SelectedIndexChanged
        ' Each combo appears only for the search that reads it, matching where BtnSearch_Click
        ' takes its value.
        If cmbSearch.SelectedIndex = 6 Then
            cmbGroup.Visible = True
        Else
            cmbGroup.Visible = False
        End If
        If cmbSearch.SelectedIndex = 5 Then
            ' DropDownList allows only listed months, and index 0 ensures a month is always
            ' selected.
            cmbMonth.DropDownStyle = ComboBoxStyle.DropDownList
            cmbMonth.SelectedIndex = 0
            cmbMonth.Visible = True
        Else
            cmbMonth.Visible = False
        End If
    End Sub

    Private Sub BtnProgramming_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProgramming.Click
        ' Text typed in Fcode is used only once bolStatus is True and showINF runs again.
        Fcode.Show()
    End Sub

    Private Sub BtnAllReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAllReport.Click
        ' Reloads before showing, so the report holds the full table or custom query rather than
        ' the last search.
        showINF()
        FrmReport.Show()
    End Sub

    Private Sub BtnReportInGridview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReportInGridview.Click
        ' Reruns the current search so the report matches the grid's criteria.
        Call Me.BtnSearch_Click(sender, e)
        FrmReport.Show()
    End Sub
End Class
