' Stand-in for pdftotext.exe (the Windows build of pdftotext) that Editeur runs to open a .pdf:
' hands on to Debian's pdftotext (poppler-utils) with the same options. The backslashes of the
' Windows paths that Editeur builds (the last two arguments, input and output) become slashes.
' pdftotext's exit code is kept (1 when the file cannot be opened, e.g. a wrong password).
Module Pdftotext
    Function Main(ByVal args As String()) As Integer
        For i = Math.Max(0, args.Length - 2) To args.Length - 1
            args(i) = args(i).Replace("\", "/")
        Next
        Dim poppler As New Process
        ' Mono finds no program without extension by its bare name: it is looked up on PATH here.
        poppler.StartInfo.FileName = Environment.GetEnvironmentVariable("PATH").Split(":"c) _
            .Select(Function(d) IO.Path.Combine(d, "pdftotext")).First(AddressOf IO.File.Exists)
        poppler.StartInfo.Arguments = String.Join(" ", args.Select(Function(a) """" & a.Replace("""", "\""") & """"))
        poppler.StartInfo.UseShellExecute = False
        poppler.Start()
        poppler.WaitForExit()
        Return poppler.ExitCode
    End Function
End Module
