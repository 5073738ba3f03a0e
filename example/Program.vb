'''<summary>
'''Keeps a diary in an XML file through the GoodDiary DataSet.
'''</summary>
Module Program

    ''' <summary>
    ''' Exit code is 1 when no file path is given, otherwise 0; a second argument adds an entry
    ''' before listing.
    ''' </summary>
    Function Main(ByVal args() As String) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: dotnet run --project example -- FILE [TITLE [CONTENT]]")
            Return 1
        End If
        Dim diary As New GoodDiary()
        ' A missing file just means an empty diary, and it is created only when an entry is added.
        If File.Exists(args(0)) Then
            diary.ReadXml(args(0))
        End If
        If args.Length > 1 Then
            ' Without a third argument, Content is stored as Nothing, which the listing shows as
            ' "(no text)".
            diary.DataGoodDiary.AddDataGoodDiaryRow(DateTime.Today.ToString("yyyy-MM-dd"), args(1), If(args.Length > 2, args(2), Nothing))
            diary.WriteXml(args(0))
        End If
        For Each entry As GoodDiary.DataGoodDiaryRow In diary.DataGoodDiary
            Console.WriteLine(entry._Date & "  " & entry.Title & "  " & If(entry.IsContentNull(), "(no text)", entry.Content))
        Next
        Return 0
    End Function

End Module
