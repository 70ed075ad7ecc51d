Imports System.IO

''' <summary>
''' A test's own host data: the tables and columns of the host stand-in's sample data file with the
''' test's own rows, written to a DataSet XML file of its own and loaded as the host loads it.
''' </summary>
Public Module TestData

    ''' <summary>
    ''' The sample data's tables and columns, with no rows.
    ''' </summary>
    Public Function Empty() As DataSet
        Dim ds As New DataSet("HostData")
        ds.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "sample-data.xml"), XmlReadMode.ReadSchema)
        ds.Clear()
        Return ds
    End Function

    ''' <summary>
    ''' Adds a row given as column name, value, column name, value, ...
    ''' </summary>
    Public Function AddRow(ds As DataSet, table As String, ParamArray namesAndValues As Object()) As DataRow
        Dim row As DataRow = ds.Tables(table).NewRow()
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            row(CStr(namesAndValues(i))) = namesAndValues(i + 1)
        Next
        ds.Tables(table).Rows.Add(row)
        Return row
    End Function

    ''' <summary>
    ''' Writes the data to a file of its own and loads it into the host stand-in.
    ''' </summary>
    Public Function Load(ds As DataSet) As String
        Dim sFile As String = Path.Combine(Path.GetTempPath(), "eft-test-" & Guid.NewGuid().ToString("N") & ".xml")
        ds.WriteXml(sFile, XmlWriteMode.WriteSchema)
        HostData.Load(sFile)
        Return sFile
    End Function

End Module
