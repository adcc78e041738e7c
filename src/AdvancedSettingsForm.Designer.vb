<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdvancedSettingsForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.B1PGOODslewCheckBox = New System.Windows.Forms.CheckBox()
        Me.PGOODTimeoutCheckBox = New System.Windows.Forms.CheckBox()
        Me.B1Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dvdtComboBox = New System.Windows.Forms.ComboBox()
        Me.B2Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.B3Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.BBWaitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.LDO2Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.LDO3Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.LDO4Waitfor300mVCheckBox = New System.Windows.Forms.CheckBox()
        Me.B2PGOODslewCheckBox = New System.Windows.Forms.CheckBox()
        Me.B3PGOODslewCheckBox = New System.Windows.Forms.CheckBox()
        Me.LDO2PGOODslewCheckBox = New System.Windows.Forms.CheckBox()
        Me.LDO2KeepAliveCheckBox = New System.Windows.Forms.CheckBox()
        Me.B3KeepAliveCheckBox = New System.Windows.Forms.CheckBox()
        Me.B2KeepAliveCheckBox = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.B1KeepAliveCheckBox = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'cmdOK
        '
        Me.cmdOK.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOK.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdOK.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdOK.Location = New System.Drawing.Point(531, 377)
        Me.cmdOK.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdOK.Size = New System.Drawing.Size(92, 32)
        Me.cmdOK.TabIndex = 6
        Me.cmdOK.Text = "OK"
        Me.cmdOK.UseVisualStyleBackColor = False
        '
        'B1PGOODslewCheckBox
        '
        Me.B1PGOODslewCheckBox.Location = New System.Drawing.Point(161, 62)
        Me.B1PGOODslewCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B1PGOODslewCheckBox.Name = "B1PGOODslewCheckBox"
        Me.B1PGOODslewCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B1PGOODslewCheckBox.TabIndex = 8
        Me.B1PGOODslewCheckBox.Text = "Buck 1: PGOOD not forced low while slewing"
        Me.B1PGOODslewCheckBox.UseVisualStyleBackColor = True
        '
        'PGOODTimeoutCheckBox
        '
        Me.PGOODTimeoutCheckBox.Location = New System.Drawing.Point(12, 158)
        Me.PGOODTimeoutCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.PGOODTimeoutCheckBox.Name = "PGOODTimeoutCheckBox"
        Me.PGOODTimeoutCheckBox.Size = New System.Drawing.Size(136, 66)
        Me.PGOODTimeoutCheckBox.TabIndex = 12
        Me.PGOODTimeoutCheckBox.Text = "Enable PGOOD Timeout Hard Shutdown"
        Me.PGOODTimeoutCheckBox.UseVisualStyleBackColor = True
        '
        'B1Waitfor300mVCheckBox
        '
        Me.B1Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 68)
        Me.B1Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B1Waitfor300mVCheckBox.Name = "B1Waitfor300mVCheckBox"
        Me.B1Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.B1Waitfor300mVCheckBox.TabIndex = 13
        Me.B1Waitfor300mVCheckBox.Text = "Buck 1: Wait for Output < 300mV"
        Me.B1Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 69)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Buck Regulator Switching dv/dt Control"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(177, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 39)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "PGOOD Behavior"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(344, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 50)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "Wait for output < 300mV"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(25, 127)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 34)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = "Use PGOOD Timeout"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dvdtComboBox
        '
        Me.dvdtComboBox.AllowDrop = True
        Me.dvdtComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.dvdtComboBox.FormattingEnabled = True
        Me.dvdtComboBox.Items.AddRange(New Object() {"1ns", "2ns", "4ns", "8ns"})
        Me.dvdtComboBox.Location = New System.Drawing.Point(12, 80)
        Me.dvdtComboBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.dvdtComboBox.Name = "dvdtComboBox"
        Me.dvdtComboBox.Size = New System.Drawing.Size(120, 24)
        Me.dvdtComboBox.TabIndex = 23
        '
        'B2Waitfor300mVCheckBox
        '
        Me.B2Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 118)
        Me.B2Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B2Waitfor300mVCheckBox.Name = "B2Waitfor300mVCheckBox"
        Me.B2Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.B2Waitfor300mVCheckBox.TabIndex = 24
        Me.B2Waitfor300mVCheckBox.Text = "Buck 2: Wait for Output < 300mV"
        Me.B2Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'B3Waitfor300mVCheckBox
        '
        Me.B3Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 169)
        Me.B3Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B3Waitfor300mVCheckBox.Name = "B3Waitfor300mVCheckBox"
        Me.B3Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.B3Waitfor300mVCheckBox.TabIndex = 25
        Me.B3Waitfor300mVCheckBox.Text = "Buck 3: Wait for Output < 300mV"
        Me.B3Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'BBWaitfor300mVCheckBox
        '
        Me.BBWaitfor300mVCheckBox.Location = New System.Drawing.Point(321, 219)
        Me.BBWaitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.BBWaitfor300mVCheckBox.Name = "BBWaitfor300mVCheckBox"
        Me.BBWaitfor300mVCheckBox.Size = New System.Drawing.Size(173, 44)
        Me.BBWaitfor300mVCheckBox.TabIndex = 26
        Me.BBWaitfor300mVCheckBox.Text = "BuckBoost: Wait for Output < 300mV"
        Me.BBWaitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'LDO2Waitfor300mVCheckBox
        '
        Me.LDO2Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 270)
        Me.LDO2Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LDO2Waitfor300mVCheckBox.Name = "LDO2Waitfor300mVCheckBox"
        Me.LDO2Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.LDO2Waitfor300mVCheckBox.TabIndex = 27
        Me.LDO2Waitfor300mVCheckBox.Text = "LDO2: Wait for Output < 300mV"
        Me.LDO2Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'LDO3Waitfor300mVCheckBox
        '
        Me.LDO3Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 319)
        Me.LDO3Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LDO3Waitfor300mVCheckBox.Name = "LDO3Waitfor300mVCheckBox"
        Me.LDO3Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.LDO3Waitfor300mVCheckBox.TabIndex = 28
        Me.LDO3Waitfor300mVCheckBox.Text = "LDO3: Wait for Output < 300mV"
        Me.LDO3Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'LDO4Waitfor300mVCheckBox
        '
        Me.LDO4Waitfor300mVCheckBox.Location = New System.Drawing.Point(321, 369)
        Me.LDO4Waitfor300mVCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LDO4Waitfor300mVCheckBox.Name = "LDO4Waitfor300mVCheckBox"
        Me.LDO4Waitfor300mVCheckBox.Size = New System.Drawing.Size(156, 44)
        Me.LDO4Waitfor300mVCheckBox.TabIndex = 29
        Me.LDO4Waitfor300mVCheckBox.Text = "LDO4: Wait for Output < 300mV"
        Me.LDO4Waitfor300mVCheckBox.UseVisualStyleBackColor = True
        '
        'B2PGOODslewCheckBox
        '
        Me.B2PGOODslewCheckBox.Location = New System.Drawing.Point(161, 124)
        Me.B2PGOODslewCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B2PGOODslewCheckBox.Name = "B2PGOODslewCheckBox"
        Me.B2PGOODslewCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B2PGOODslewCheckBox.TabIndex = 30
        Me.B2PGOODslewCheckBox.Text = "Buck 2: PGOOD not forced low while slewing"
        Me.B2PGOODslewCheckBox.UseVisualStyleBackColor = True
        '
        'B3PGOODslewCheckBox
        '
        Me.B3PGOODslewCheckBox.Location = New System.Drawing.Point(161, 186)
        Me.B3PGOODslewCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B3PGOODslewCheckBox.Name = "B3PGOODslewCheckBox"
        Me.B3PGOODslewCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B3PGOODslewCheckBox.TabIndex = 31
        Me.B3PGOODslewCheckBox.Text = "Buck 3: PGOOD not forced low while slewing"
        Me.B3PGOODslewCheckBox.UseVisualStyleBackColor = True
        '
        'LDO2PGOODslewCheckBox
        '
        Me.LDO2PGOODslewCheckBox.Location = New System.Drawing.Point(161, 257)
        Me.LDO2PGOODslewCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LDO2PGOODslewCheckBox.Name = "LDO2PGOODslewCheckBox"
        Me.LDO2PGOODslewCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.LDO2PGOODslewCheckBox.TabIndex = 32
        Me.LDO2PGOODslewCheckBox.Text = "LDO2: PGOOD not forced low while slewing"
        Me.LDO2PGOODslewCheckBox.UseVisualStyleBackColor = True
        '
        'LDO2KeepAliveCheckBox
        '
        Me.LDO2KeepAliveCheckBox.Location = New System.Drawing.Point(493, 258)
        Me.LDO2KeepAliveCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.LDO2KeepAliveCheckBox.Name = "LDO2KeepAliveCheckBox"
        Me.LDO2KeepAliveCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.LDO2KeepAliveCheckBox.TabIndex = 37
        Me.LDO2KeepAliveCheckBox.Text = "LDO2: Ignore PWR_ON and Keep Alive"
        Me.LDO2KeepAliveCheckBox.UseVisualStyleBackColor = True
        '
        'B3KeepAliveCheckBox
        '
        Me.B3KeepAliveCheckBox.Location = New System.Drawing.Point(493, 188)
        Me.B3KeepAliveCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B3KeepAliveCheckBox.Name = "B3KeepAliveCheckBox"
        Me.B3KeepAliveCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B3KeepAliveCheckBox.TabIndex = 36
        Me.B3KeepAliveCheckBox.Text = "Buck 3: Ignore PWR_ON and Keep Alive"
        Me.B3KeepAliveCheckBox.UseVisualStyleBackColor = True
        '
        'B2KeepAliveCheckBox
        '
        Me.B2KeepAliveCheckBox.Location = New System.Drawing.Point(493, 126)
        Me.B2KeepAliveCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B2KeepAliveCheckBox.Name = "B2KeepAliveCheckBox"
        Me.B2KeepAliveCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B2KeepAliveCheckBox.TabIndex = 35
        Me.B2KeepAliveCheckBox.Text = "Buck 2: Ignore PWR_ON and Keep Alive"
        Me.B2KeepAliveCheckBox.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(509, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 39)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Keep Alive"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1KeepAliveCheckBox
        '
        Me.B1KeepAliveCheckBox.Location = New System.Drawing.Point(493, 64)
        Me.B1KeepAliveCheckBox.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.B1KeepAliveCheckBox.Name = "B1KeepAliveCheckBox"
        Me.B1KeepAliveCheckBox.Size = New System.Drawing.Size(133, 57)
        Me.B1KeepAliveCheckBox.TabIndex = 33
        Me.B1KeepAliveCheckBox.Text = "Buck 1: Ignore PWR_ON and Keep Alive"
        Me.B1KeepAliveCheckBox.UseVisualStyleBackColor = True
        '
        'AdvancedSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 427)
        Me.Controls.Add(Me.LDO2KeepAliveCheckBox)
        Me.Controls.Add(Me.B3KeepAliveCheckBox)
        Me.Controls.Add(Me.B2KeepAliveCheckBox)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.B1KeepAliveCheckBox)
        Me.Controls.Add(Me.LDO2PGOODslewCheckBox)
        Me.Controls.Add(Me.B3PGOODslewCheckBox)
        Me.Controls.Add(Me.B2PGOODslewCheckBox)
        Me.Controls.Add(Me.LDO4Waitfor300mVCheckBox)
        Me.Controls.Add(Me.LDO3Waitfor300mVCheckBox)
        Me.Controls.Add(Me.LDO2Waitfor300mVCheckBox)
        Me.Controls.Add(Me.BBWaitfor300mVCheckBox)
        Me.Controls.Add(Me.B3Waitfor300mVCheckBox)
        Me.Controls.Add(Me.B2Waitfor300mVCheckBox)
        Me.Controls.Add(Me.dvdtComboBox)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.B1Waitfor300mVCheckBox)
        Me.Controls.Add(Me.PGOODTimeoutCheckBox)
        Me.Controls.Add(Me.B1PGOODslewCheckBox)
        Me.Controls.Add(Me.cmdOK)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "AdvancedSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Advanced Settings"
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents B1PGOODslewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PGOODTimeoutCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B1Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dvdtComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents B2Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B3Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents BBWaitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LDO2Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LDO3Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LDO4Waitfor300mVCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B2PGOODslewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B3PGOODslewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LDO2PGOODslewCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents LDO2KeepAliveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B3KeepAliveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents B2KeepAliveCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents B1KeepAliveCheckBox As System.Windows.Forms.CheckBox
End Class
