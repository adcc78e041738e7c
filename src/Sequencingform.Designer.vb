Partial Friend Class Sequencingform
    Private Sub InitializeComponent() 'PLACEHOLDER
    End Sub
End Class
