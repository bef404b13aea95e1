Module Program
    ' Writes the schema of the record set named on the command line (odmains when none is given).
    Sub Main(ByVal args As String())
        Dim name As String = "odmains"
        If args.Length > 0 Then name = args(0)
        consts.GetClass(name).WriteXmlSchema(Console.Out)
    End Sub
End Module
