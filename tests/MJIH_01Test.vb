''' <summary>
''' Splits MJIH_01's TextData on slashes and expects 286 records, each with exactly 13
''' comma-separated fields. It also pins the exact first and last records.
''' </summary>
Public Class MJIH_01Test
    <Fact>
    Public Sub TextDataHoldsEveryRecordWithItsFields()
        Dim records() As String = New MJIH_01().TextData.Split("/"c)
        Assert.Equal(286, records.Length)
        For Each record As String In records
            Assert.Equal(13, record.Split(","c).Length)
        Next
        Assert.Equal("1,MJ090001,U+1B002,,900010,,K010010010,,,,,,安・あ・・", records(0))
        Assert.Equal("286,MJ090298,U+1B11E,,901510,,K330020010,,,,,,无・ん・む・も", records(285))
    End Sub
End Class
