''' <summary>
''' A navigation form: Button1, Button3, Button4 and Button5 each close this form and then show a
''' new instance of another form, while Button2 only closes it.
''' </summary>
Public Class uhren3

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' The handler keeps running after Close, so the next form is still created and shown.
        Me.Close()
        Dim f As New Form1()
        f.Show()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' No other form is opened here.
        Me.Close()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Me.Close()
        Dim f As New uhren1()
        f.Show()
    End Sub

    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click
        Me.Close()
        Dim f As New breitengrad()
        f.Show()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim f As New uhren2()
        f.Show()
    End Sub
End Class
