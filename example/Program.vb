Imports System.Data
Imports System.IO

' Example: Example.exe FILE DCOUNT UCOUNT [HUAJUN DUOTE SKY WMYL S360 QQ JINSHAN]
' Adds one tally to the SurfingDataSet kept in FILE and prints every row.
Module Program

    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: Example.exe FILE DCOUNT UCOUNT [HUAJUN DUOTE SKY WMYL S360 QQ JINSHAN]")
            Return 1
        End If
        Dim path = args(0)
        Dim ds As New SurfingDataSet()
        If File.Exists(path) Then ds.ReadXml(path)

        Try
            Dim row = ds.Surfing.NewSurfingRow()
            For i = 1 To Math.Min(args.Length - 1, ds.Surfing.Columns.Count)
                If args(i) <> "" Then row(i - 1) = args(i)
            Next
            ds.Surfing.AddSurfingRow(row)
        Catch ex As Exception When TypeOf ex Is ArgumentException OrElse TypeOf ex Is DataException
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try

        ds.WriteXml(path, XmlWriteMode.WriteSchema)
        For Each row As SurfingDataSet.SurfingRow In ds.Surfing
            Console.WriteLine(String.Join(",", row.ItemArray))
        Next
        Return 0
    End Function
End Module
