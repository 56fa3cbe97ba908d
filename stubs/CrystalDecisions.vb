' Stand-in for Crystal Reports, a report renderer that no registry here serves and that is not
' rebuilt: a report only holds the data set handed to it, and the viewer shows the rows of that
' data set as a read-only table.

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportClass
        Friend DataSource As DataSet

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            DataSource = dataSet
        End Sub
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.DataGridView

        Private report As Object

        Public Sub New()
            Me.ReadOnly = True
            AllowUserToAddRows = False
        End Sub

        Public Property ActiveViewIndex As Integer
        Public Property DisplayGroupTree As Boolean
        Public Property ShowCloseButton As Boolean
        Public Property ShowGroupTreeButton As Boolean

        Public Property ReportSource() As Object
            Get
                Return report
            End Get
            Set(ByVal value As Object)
                report = value
                Dim data As DataSet = CType(value, CrystalReports.Engine.ReportClass).DataSource
                If data Is Nothing OrElse data.Tables.Count = 0 Then
                    DataSource = Nothing
                Else
                    DataSource = data.Tables(0)
                End If
            End Set
        End Property
    End Class

End Namespace
