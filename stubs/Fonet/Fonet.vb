' Stand-in for Fonet.exe, the XSL-FO renderer that Module1.PrnZvit runs and that no registry
' serves: it takes -xml X -fo T -pdf P (paths with "\" or "/") and hands the work to Debian's
' Apache FOP as "fop -c fop.xconf -xml X -xsl T -pdf P", the .fo templates being XSLT views of
' the XML. fop.xconf, beside this program, lets FOP find the system's fonts. The exit code and
' the messages are FOP's. The build places this one assembly in fop\ as Fonet.exe, and also as
' fonet.exe and fonet.dll, the names under which PrnZvit looks for the renderer and its library.
Module Fonet

    Function Main(ByVal args() As String) As Integer
        ' Started by a path with "\", the program finds its folder only after they become "/".
        Dim line As String = "-c """ & IO.Path.Combine(IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location.Replace("\", "/")), "fop.xconf") & """"
        For i As Integer = 0 To args.Length - 2 Step 2
            line &= " " & IIf(args(i).ToLowerInvariant() = "-fo", "-xsl", args(i)) & " """ & args(i + 1).Replace("\", "/") & """"
        Next
        Dim fop As Process = Process.Start(New ProcessStartInfo("fop", line) With {.UseShellExecute = False})
        fop.WaitForExit()
        Return fop.ExitCode
    End Function
End Module
