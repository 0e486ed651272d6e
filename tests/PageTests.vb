''' <summary>
''' Shows each page as the program does, presses its buttons and finds what they opened in
''' Application.OpenForms.
''' </summary>
Public Class PageTests

    ''' <summary>Shows the page, presses the button and returns the types of all forms then open, after closing them.</summary>
    Private Shared Function Press(page As Form, button As String) As Type()
        ' A shown page counts in Application.OpenForms, so it stays in the result unless the
        ' button closes it.
        page.Show()
        ' Find also searches nested controls; taking index 0 throws when no control has that name,
        ' which fails the test.
        CType(page.Controls.Find(button, True)(0), Button).PerformClick()
        ' The snapshot is taken before closing, because each Close removes a form from OpenForms.
        Dim open = Application.OpenForms.Cast(Of Form)().ToArray()
        ' Closing every form keeps the next press from seeing pages left over from this one.
        For Each f In open
            f.Close()
        Next
        ' Types keep OpenForms order, so Form1 comes before the page it opened.
        Return open.Select(Function(f) f.GetType()).ToArray()
    End Function

    Private Shared Function Picture(page As Form) As System.Drawing.Image
        Return CType(page.Controls.Find("PictureBox1", True)(0), PictureBox).Image
    End Function

    <Fact>
    Public Sub Uhren2ClosesAndOpensTheButtonsPage()
        ' Only checks that an image is set.
        Assert.NotNull(Picture(New uhren2))
        For Each t In {("Button1", GetType(Form1)), ("Button3", GetType(uhren1)), ("Button4", GetType(uhren3)),
                       ("Button5", GetType(breitengrad)), ("Button6", GetType(uhren2_zeiger)), ("Button7", GetType(uhren2_Uhr)),
                       ("Button8", GetType(uhren2_y_a_werte)), ("Button9", GetType(uhren2_y_a_werte)),
                       ("Button10", GetType(uhren4)), ("Button11", GetType(uhren5))}
            ' Each press needs a new page because most buttons close it; a single-type result
            ' shows the page itself closed.
            Assert.Equal({t.Item2}, Press(New uhren2, t.Item1))
        Next
        Assert.Empty(Press(New uhren2, "Button2"))
    End Sub

    <Fact>
    Public Sub Uhren3ClosesAndOpensTheButtonsPage()
        Assert.NotNull(Picture(New uhren3))
        For Each t In {("Button1", GetType(Form1)), ("Button3", GetType(uhren1)), ("Button4", GetType(uhren2)),
                       ("Button5", GetType(breitengrad))}
            Assert.Equal({t.Item2}, Press(New uhren3, t.Item1))
        Next
        Assert.Empty(Press(New uhren3, "Button2"))
    End Sub

    <Fact>
    Public Sub Form1OpensPagesOverItselfAndCloses()
        For Each t In {("Button3", GetType(uhren1)), ("Button4", GetType(uhren2)), ("Button1", GetType(uhren3)),
                       ("Button5", GetType(breitengrad))}
            ' Form1 stays open, so it precedes the opened page.
            Assert.Equal({GetType(Form1), t.Item2}, Press(New Form1, t.Item1))
        Next
        Assert.Empty(Press(New Form1, "Button2"))
    End Sub
End Class
