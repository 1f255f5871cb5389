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

    Private Const Skryte = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic

    ''' <summary>Runs one SQL command on the test's Data.sdf; the first value of the answer.</summary>
    Public Function Sql(prikaz As String) As Object
        Using spojeni As New SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf")
            spojeni.Open()
            Using c As New SqlServerCe.SqlCeCommand(prikaz, spojeni)
                Return c.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A control or component of a form by its field name (designer fields are Friend).</summary>
    Public Function Prvek(o As Object, jmeno As String) As Object
        Return o.GetType().GetProperty(jmeno, Skryte).GetValue(o)
    End Function

    ''' <summary>The default instance (My.Forms) of a form, as the program opens it.</summary>
    Public Function Vychozi(jmeno As String) As Object
        Dim forms = GetType(GardeLor.HlavniOkno).Assembly.GetType("GardeLor.My.MyProject").GetProperty("Forms", Skryte).GetValue(Nothing)
        Return forms.GetType().GetProperty(jmeno, Skryte).GetValue(forms)
    End Function

    ''' <summary>Sets a global of Module1 (a Friend module), as the main window's buttons do.</summary>
    Public Sub Nastav(jmeno As String, hodnota As Object)
        GetType(GardeLor.HlavniOkno).Assembly.GetType("GardeLor.Module1").GetField(jmeno).SetValue(Nothing, hodnota)
    End Sub

    ''' <summary>Types into a bound box and leaves it, as the user does (the binding writes its value).</summary>
    Public Sub Napis(f As Object, jmeno As String, text As String)
        Dim box As Control = Prvek(f, jmeno)
        box.Text = text
        For Each b As Binding In box.DataBindings
            b.WriteValue()
        Next
    End Sub

    ''' <summary>Runs a program in a folder and waits for it (openssl makes the test certificates).</summary>
    Public Sub Spust(program As String, argumenty As String, slozka As String)
        Dim p = Process.Start(New ProcessStartInfo(program, argumenty) With {.WorkingDirectory = slozka, .UseShellExecute = False, .RedirectStandardError = True})
        p.StandardError.ReadToEnd()
        p.WaitForExit()
    End Sub
End Module
