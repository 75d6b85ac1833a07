' Prints the table whose name is the argument, e.g. ירושלים_Israel_5780_Sunrise.
Module Program
    Sub Main(args As String())
        Dim table = res_LuchotChay.ResourceManager.GetObject(args(0), res_LuchotChay.Culture)
        If table Is Nothing Then
            Console.WriteLine("There is no table named " & args(0) & ".")
        Else
            Console.Write(Text.Encoding.UTF8.GetString(CType(table, Byte())))
        End If
    End Sub
End Module
