' Opens the dialog with the folders given as: program data doc tutor
Module Program
    Sub Main(args As String())
        Dim dlg As New DtxUpdatesIniFix.dlgDTXRegMissing(EXEPATH:=args(0), PATH:=args(1), DOCPATH:=args(2), TUTORPATH:=args(3))
        Console.WriteLine(dlg.ShowDialog().ToString())
        For Each name In {"txtEXEPATH", "txtPATH", "txtDOCPATH", "txtTUTORPATH"}
            Console.WriteLine(name & "=" & dlg.Controls(name).Text)
        Next
    End Sub
End Module
