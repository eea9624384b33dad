''' <summary>
''' Tests the about form's caption, client size and disabled maximize and minimize boxes, then its
''' disposal on close.
''' </summary>
Public Class AboutTest
    <Fact>
    Public Sub OpensAndCloses()
        Dim form As New Project1.about()
        Assert.Equal("About", form.Text)
        Assert.Equal(New System.Drawing.Size(664, 190), form.ClientSize)
        Assert.False(form.MaximizeBox)
        Assert.False(form.MinimizeBox)
        form.Show()
        form.Close()
        ' Close on a form opened with Show disposes it, unlike one opened with ShowDialog.
        Assert.True(form.IsDisposed)
    End Sub
End Class
