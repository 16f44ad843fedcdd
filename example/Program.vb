' Prints the size of each icon named on the command line, or says that the library has none by that name.
Module Program

    Sub Main(args As String())
        For Each name In args
            Dim icon As Drawing.Image = My.Resources.ResourceManager.GetObject(name, My.Resources.Culture)
            If icon Is Nothing Then
                Console.WriteLine(name & ": no such icon")
            Else
                Console.WriteLine(name & " " & icon.Width & "x" & icon.Height)
            End If
        Next
    End Sub

End Module
