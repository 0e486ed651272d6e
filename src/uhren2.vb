''' <summary>
''' Acts as a navigation menu: each button handler closes this window and then creates and shows a
''' fresh instance of another form, so this screen is replaced by the one chosen. Button2 only
''' closes the window. The handlers share no fields or state, and each calls Close() before
''' constructing the next form.
''' </summary>
Public Class uhren2

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Close()
        ' A new instance is created on every click, so nothing carries over from an earlier visit
        ' to that form.
        Dim f As Form = New Form1
        f.Show()
    End Sub

    ''' <summary>
    ''' Closes without opening another form, unlike every other handler here.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Close()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
        Dim f As Form = New uhren1
        f.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Close()
        Dim f As Form = New breitengrad
        f.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Close()
        Dim f As Form = New uhren3
        f.Show()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Close()
        Dim f As Form = New uhren2_Uhr
        f.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Close()
        Dim f As Form = New uhren2_zeiger
        f.Show()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Close()
        Dim f As Form = New uhren2_y_a_werte
        f.Show()
    End Sub

    ''' <summary>
    ''' Opens the same form type as Button8.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Close()
        Dim f As Form = New uhren2_y_a_werte
        f.Show()
    End Sub


    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Close()
        Dim f As Form = New uhren5
        f.Show()

    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Close()
        Dim f As Form = New uhren4
        f.Show()

    End Sub
End Class
