<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btStates = New System.Windows.Forms.Button
        Me.btCapitals = New System.Windows.Forms.Button
        Me.btStateInfo = New System.Windows.Forms.Button
        Me.btSettings = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btStates
        '
        Me.btStates.Location = New System.Drawing.Point(80, 101)
        Me.btStates.Name = "btStates"
        Me.btStates.Size = New System.Drawing.Size(92, 23)
        Me.btStates.TabIndex = 0
        Me.btStates.Text = "Guess States"
        Me.btStates.UseVisualStyleBackColor = True
        '
        'btCapitals
        '
        Me.btCapitals.Location = New System.Drawing.Point(219, 101)
        Me.btCapitals.Name = "btCapitals"
        Me.btCapitals.Size = New System.Drawing.Size(92, 23)
        Me.btCapitals.TabIndex = 1
        Me.btCapitals.Text = "Guess Capitals"
        Me.btCapitals.UseVisualStyleBackColor = True
        '
        'btStateInfo
        '
        Me.btStateInfo.Location = New System.Drawing.Point(80, 150)
        Me.btStateInfo.Name = "btStateInfo"
        Me.btStateInfo.Size = New System.Drawing.Size(92, 23)
        Me.btStateInfo.TabIndex = 2
        Me.btStateInfo.Text = "State Info"
        Me.btStateInfo.UseVisualStyleBackColor = True
        '
        'btSettings
        '
        Me.btSettings.Location = New System.Drawing.Point(219, 150)
        Me.btSettings.Name = "btSettings"
        Me.btSettings.Size = New System.Drawing.Size(92, 23)
        Me.btSettings.TabIndex = 3
        Me.btSettings.Text = "Settings"
        Me.btSettings.UseVisualStyleBackColor = True
        '
        'frmStartForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 224)
        Me.Controls.Add(Me.btSettings)
        Me.Controls.Add(Me.btStateInfo)
        Me.Controls.Add(Me.btCapitals)
        Me.Controls.Add(Me.btStates)
        Me.Name = "frmStartForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Choose Application"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btStates As System.Windows.Forms.Button
    Friend WithEvents btCapitals As System.Windows.Forms.Button
    Friend WithEvents btStateInfo As System.Windows.Forms.Button
    Friend WithEvents btSettings As System.Windows.Forms.Button

End Class
