' Prints the size of each image named on the command line, looked up through My.Resources.
Module Program

    Sub Main(args As String())
        For Each name In args
            Dim image = TryCast(Resources.ResourceManager.GetObject(name, Resources.Culture), System.Drawing.Image)
            If image Is Nothing Then
                Console.WriteLine(name & ": no such image")
            Else
                Console.WriteLine(name & ": " & image.Width & "x" & image.Height)
            End If
        Next
    End Sub

End Module
