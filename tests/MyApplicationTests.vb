''' <summary>
''' Checks that the application's startup main form is a Textkorr titled "Textkorr", hosting
''' ListView1, whose preview dialog shows the PrintPreviewDialog1_Icon resource.
''' </summary>
Public Class MyApplicationTests

    ''' <summary>
    ''' Subclass reaches the protected OnCreateMainForm and MainForm.
    ''' </summary>
    Private Class Application
        Inherits Bribetec.My.MyApplication

        Function CreatedMainForm() As System.Windows.Forms.Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub MainFormIsTextkorrWithItsListViewAndPreviewIcon()
        Using form = Assert.IsType(Of Textkorr)(New Application().CreatedMainForm())
            Assert.Equal("Textkorr", form.Text)
            Assert.Contains(form.ListView1, form.Controls.Cast(Of System.Windows.Forms.Control)())
            ' Icons are compared by their saved bytes, since Icon equality is by reference.
            Dim expected As New IO.MemoryStream(), shown As New IO.MemoryStream()
            Textkorr.PrintPreviewDialog1_Icon.Save(expected)
            form.PrintPreviewDialog1.Icon.Save(shown)
            Assert.Equal(expected.ToArray(), shown.ToArray())
        End Using
    End Sub
End Class
