''' <summary>
''' The typed DataSet that Form1 binds its grids to: its schema is DataSet1.xsd, embedded in the program.
''' </summary>
Public Class DataSet1
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Using schema As System.IO.Stream = GetType(DataSet1).Assembly.GetManifestResourceStream("DataSet1.xsd")
            ReadXmlSchema(schema)
        End Using
    End Sub

    Public ReadOnly Property vwUSR_GetPatientOrders() As System.Data.DataTable
        Get
            Return Tables("vwUSR_GetPatientOrders")
        End Get
    End Property
End Class
