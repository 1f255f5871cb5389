' Test helpers: a fresh Data.sdf made from the shipped Data.sql for each test, answering the
' program's message boxes, and calling a form's own (private) handlers as the controls do.
Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Databaze
    Public Zpravy As New List(Of String)
    Private WithEvents Hodiny As Timer
    Private Odpoved As DialogResult = DialogResult.OK

    Public Function NovaDatabaze() As String
        Dim slozka = Path.Combine(Path.GetTempPath(), "gardelor-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(slozka)
        Dim skript = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Data.sql")
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & Path.Combine(slozka, "Data.sdf") & """ "".read '" & skript & "'""") With {.UseShellExecute = False})
        p.WaitForExit()
        AppDomain.CurrentDomain.SetData("DataDirectory", slozka)
        ' Each test starts like a fresh program: the previous test's default form instances go.
        Dim forms = GetType(GardeLor.HlavniOkno).Assembly.GetType("GardeLor.My.MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        For Each f In forms.GetType().GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(Function(x) x.CanWrite)
            f.SetValue(forms, Nothing)
        Next
        ' As the program's Startup does: Mono's cs-CZ culture has an empty NaN symbol.
        Dim kultura = CType(Globalization.CultureInfo.CurrentCulture.Clone(), Globalization.CultureInfo)
        If kultura.NumberFormat.NaNSymbol = "" Then kultura.NumberFormat.NaNSymbol = "NaN"
        Threading.Thread.CurrentThread.CurrentCulture = kultura
        Zpravy.Clear()
        ZavirejDialogy()
        Return slozka
    End Function

    ''' <summary>Each modal dialog the program opens (MessageBox included) is answered with o; its text goes to Zpravy.</summary>
    Public Sub ZavirejDialogy(Optional o As DialogResult = DialogResult.OK)
        Odpoved = o
        If Hodiny Is Nothing Then Hodiny = New Timer With {.Interval = 50}
        Hodiny.Start()
    End Sub

    Private Sub Hodiny_Tick(sender As Object, e As EventArgs) Handles Hodiny.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal Then
                Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Zpravy.Add(If(text Is Nothing, f.Text, CStr(text.GetValue(f))))
                f.DialogResult = Odpoved
            End If
        Next
    End Sub

    ''' <summary>Calls a method of the object by name, private ones too (a handler as its control would).</summary>
    Public Function Volej(o As Object, jmeno As String, ParamArray args() As Object) As Object
        Dim m = o.GetType().GetMethods(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Static) _
            .First(Function(x) x.Name = jmeno AndAlso x.GetParameters().Length = args.Length)
        Return m.Invoke(If(m.IsStatic, Nothing, o), args)
    End Function

    Public Function Klik(o As Object, jmeno As String) As Object
        Return Volej(o, jmeno, o, EventArgs.Empty)
    End Function
End Module
