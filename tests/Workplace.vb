<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a working folder of their own with the shipped language files, the form
''' opened in it as the program opens it, and the user's clicks and hovers.
''' </summary>
Friend Module Workplace

    ' The build copies the program and its shipped language files next to the tests.
    Friend ReadOnly Shipped As String = AppDomain.CurrentDomain.BaseDirectory

    Function NewFolder(Optional ByVal lang As String = Nothing) As String
        Dim dir = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        For Each file In IO.Directory.GetFiles(Shipped, "Mpointconfig*.txt")
            IO.File.Copy(file, IO.Path.Combine(dir, IO.Path.GetFileName(file)))
        Next
        If lang IsNot Nothing Then IO.File.WriteAllText(IO.Path.Combine(dir, "MpointconfigLang.txt"), lang & vbLf)
        Return dir
    End Function

    ''' <summary>Line n of the shipped language file ("en" or "de").</summary>
    Function Text(ByVal lang As String, ByVal n As Integer) As String
        Return IO.File.ReadAllLines(IO.Path.Combine(Shipped, "Mpointconfig" & lang & ".txt"))(n)
    End Function

    ''' <summary>The form reads its folder from the working directory when it is made.</summary>
    Function Open(ByVal dir As String) As Form1
        Environment.CurrentDirectory = dir
        Dim form As New Form1
        form.Show()
        Return form
    End Function

    ''' <summary>Clicks the named buttons and option buttons in order, as the user does.</summary>
    Sub Pick(ByVal form As Form, ByVal names As String)
        For Each name In names.Split(" "c)
            Dim control = form.Controls.Find(name, True)(0)
            If TypeOf control Is RadioButton Then
                DirectCast(control, RadioButton).PerformClick()
            Else
                DirectCast(control, Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Raises a mouse event (OnMouseHover, OnMouseEnter) that the form handles.</summary>
    Function Hover(ByVal form As Form1, ByVal control As Control, Optional ByVal onEvent As String = "OnMouseHover") As String
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Return form.ToolTip1.GetToolTip(control)
    End Function

    ''' <summary>Runs a command to its end and returns what it printed.</summary>
    Function Run(ByVal command As String, ByVal arguments As String) As String
        Dim info As New ProcessStartInfo(command, arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return output.Trim()
        End Using
    End Function

    ''' <summary>
    ''' Starts the built program in the folder as a user does, with mono, and gives the id of its
    ''' window with this title; windows of that title that were there before are not its own.
    ''' </summary>
    Function Start(ByVal dir As String, ByVal title As String, ByRef window As String) As Process
        Dim search = "search --onlyvisible --name ""^" & title & "$"""
        Dim before = Run("xdotool", search).Split(ChrW(10))
        Dim exe = IO.Path.Combine(Shipped, "WindowsApplication1.exe")
        Dim program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.WorkingDirectory = dir, .UseShellExecute = False})
        For i = 1 To 120
            window = Run("xdotool", search).Split(ChrW(10)).Except(before).FirstOrDefault()
            If window IsNot Nothing Then Exit For
            Threading.Thread.Sleep(500)
        Next
        Return program
    End Function

End Module
