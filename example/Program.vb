' Prints the size of each grub picture whose number is given on the command line.
Module Program
    Sub Main(args As String())
        Dim first As Bitmap = Grubs.grub_1
        Console.WriteLine("grub_1 (typed property): " & first.Width & " x " & first.Height)
        For Each number In args
            Dim picture = TryCast(Grubs.ResourceManager.GetObject("grub_" & number), Bitmap)
            If picture Is Nothing Then
                Console.WriteLine("grub_" & number & ": no such grub")
            Else
                Console.WriteLine("grub_" & number & ": " & picture.Width & " x " & picture.Height)
            End If
        Next
    End Sub
End Module
