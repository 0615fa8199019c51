Namespace NawDataDataSetTableAdapters

    ''' <summary>
    ''' The lookup tables come from NawData.xml in the program's folder (the |DataDirectory| of the
    ''' connection string), in NawDataDataSet's own XML form: Mono has no OLE DB provider to read
    ''' NawData.mdb. The four adapters below share this Fill.
    ''' </summary>
    Public Class NawDataTableAdapter
        Public Property ClearBeforeFill As Boolean = True

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim Data As New NawDataDataSet
            Data.ReadXml(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "NawData.xml"))
            Dim Source As DataTable = Data.Tables(dataTable.TableName)
            If ClearBeforeFill Then dataTable.Clear()
            dataTable.Merge(Source)
            Return Source.Rows.Count
        End Function
    End Class

    Public Class ClimaTableAdapter
        Inherits NawDataTableAdapter
    End Class

    Public Class MesiTableAdapter
        Inherits NawDataTableAdapter
    End Class

    Public Class OreTableAdapter
        Inherits NawDataTableAdapter
    End Class

    Public Class TendenzeTableAdapter
        Inherits NawDataTableAdapter
    End Class

End Namespace
