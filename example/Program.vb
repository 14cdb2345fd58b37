''' <summary>
''' Reads the built-in kana table as a caller does, then shows the About dialog until 閉じる is pressed.
''' </summary>
Module Program
    Sub Main()
        Dim records() As String = New MJIH_01().TextData.Split("/"c)
        Console.WriteLine("Records: " & records.Length)
        Console.WriteLine("First: " & records(0))
        Application.Run(New Form_Version())
    End Sub
End Module
