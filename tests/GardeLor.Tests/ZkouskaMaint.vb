Imports System.Reflection
Imports GardeLor
Public Class ZkouskaMaint
    Private Const Skryte = BindingFlags.Instance Or BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic
    Private Shared Function Prvek(o As Object, jmeno As String) As Object
        Return o.GetType().GetProperty(jmeno, Skryte).GetValue(o)
    End Function
    Private Shared Sub Zkus(popis As String, pred As Action(Of Import), ukaz As Boolean)
        NovaDatabaze()
        Dim import As New Import
        pred(import)
        If ukaz Then import.Show() Else Volej(import, "Import_Load", import, EventArgs.Empty)
        Dim list As New DataTable
        For i = 0 To 14
            list.Columns.Add("F" & i)
        Next
        list.Rows.Add("x", "7", "2020-05-01", "Jan", "Novák", "800101/1234", "OP1", "Hlavní 1", "Brno", "602 00", "", "", "0", "Ne", "MÚ Brno")
        Prvek(import, "DataGridView1").DataSource = list
        Try
            Klik(import, "Button2_Click")
            Klik(import, "Button3_Click")
            Console.WriteLine(popis & ": OK " & String.Join("|", Zpravy))
        Catch ex As Exception
            Console.WriteLine(popis & ": " & ex.GetBaseException().ToString())
        End Try
        import.Close()
    End Sub
    Private Shared Sub Sql(prikaz As String)
        Using spojeni As New System.Data.SqlServerCe.SqlCeConnection("Data Source=|DataDirectory|\Data.sdf")
            spojeni.Open()
            Using c As New System.Data.SqlServerCe.SqlCeCommand(prikaz, spojeni)
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    <Fact>
    Public Sub Z()
        Zkus("empty", Sub(f) Return, True)
        Zkus("seeded", Sub(f) Sql("INSERT INTO Adresar ([ID-Adresar], JmenoAdresar) VALUES (1, 'A')"), True)

    End Sub
End Class
