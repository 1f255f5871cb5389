''' <summary>
''' A topmost dialog for choosing or typing a cancellation reason. Confirming with a reason writes
''' three shared values before closing: eet_class.zrusenyVaP, the ZruseniZbozi text, and
''' ProvestZruseni set to "ano". Closing any other way leaves all three untouched, so callers can
''' read ProvestZruseni once the dialog has closed.
''' </summary>
Public Class Zruseni


    Private Sub Zruseni_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub Zruseni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TopMost = True
        LbDuvod.Select()
        LbDuvod.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZrusitSmluvu.Click
        ' With an empty reason the form stays open and no shared value is written.
        If LbDuvod.Text = "" Then
            MessageBox.Show("Nezadali jste Důvod zrušení!!", "Upozornění")
            LbDuvod.Focus()
            Exit Sub
        End If

        ' Only this exact text, trailing colon included, gives 1; any other chosen or typed reason
        ' gives 2.
        If LbDuvod.Text = "Storno, omyl - pošle zápornou částku na EET:" Then
            eet_class.zrusenyVaP = 1
        Else
            eet_class.zrusenyVaP = 2
        End If


        ' For example, reason "X" with an empty note gives "Důvod zrušení: X, ", which keeps the
        ' trailing comma and space.
        ZruseniZbozi = "Důvod zrušení: " & LbDuvod.Text.Trim & ", " & TextBox2.Text.Trim

        ProvestZruseni = "ano"
        Close()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NerusitSmlouvu.Click
        Me.Close()

    End Sub

    Private Sub LbDuvod_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles LbDuvod.SelectedIndexChanged
        ' Picking a reason moves focus straight to the note box.
        TextBox2.Focus()

    End Sub
End Class
