Imports System.Reflection

''' <summary>How the tests reach the program's forms: its default instances and its Friend controls.</summary>
Friend Module ProgramForms

    ''' <summary>The program's default instance of a form (My.Forms.X), the one its forms reach each other through.</summary>
    Public Function DefaultForm(Of T As Form)() As T
        Dim project = GetType(MainForm).Assembly.GetType("MfgControl.AdvancedHMI.My.MyProject")
        Dim forms = project.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    Public Function Find(Of T As Control)(f As Control, name As String) As T
        Return CType(f.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>The lines of the log that the program's forms write to (Splash's log file name in the log folder).</summary>
    Public Function LogLines() As String()
        Dim log = IO.Directory.GetCurrentDirectory() & StringTable.GetString(7042) & DefaultForm(Of Splash)().LogFileName
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), New String() {})
    End Function

End Module
