Partial Friend Class Sequencingform
    Inherits System.Windows.Forms.Form

#Region " Threshold Text Boxes "
    ''' <summary>
    ''' Every "#" in Text becomes "0" wherever it sits, so "1.#5" is left as "1.05". The fill runs
    ''' when focus leaves, so Text read while the field still has focus can still hold "#".
    ''' </summary>
    Private Sub B2ThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B2ThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.B2ThresholdTextBox.Text = Me.B2ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub B3ThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B3ThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.B3ThresholdTextBox.Text = Me.B3ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub BBThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.BBThresholdTextBox.Text = Me.BBThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO2ThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO2ThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.LDO2ThresholdTextBox.Text = Me.LDO2ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO3ThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO3ThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.LDO3ThresholdTextBox.Text = Me.LDO3ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    Private Sub LDO4ThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LDO4ThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.LDO4ThresholdTextBox.Text = Me.LDO4ThresholdTextBox.Text.Replace("#", "0")
    End Sub
    ''' <summary>
    ''' Assigning Text passes the result back through the mask, so "0" must be accepted at each
    ''' position that held "#".
    ''' </summary>
    Private Sub PWRONThresholdTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PWRONThresholdTextBox.Leave
        ' Remove any # placed in the TextBox by the user
        Me.PWRONThresholdTextBox.Text = Me.PWRONThresholdTextBox.Text.Replace("#", "0")
    End Sub
#End Region

End Class
