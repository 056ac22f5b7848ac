<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DB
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
        Me.DataBasePicker1 = New SmartOffice.SmartFiles.DataBasePicker()
        Me.SuspendLayout()
        '
        'DataBasePicker1
        '
        Me.DataBasePicker1.BackColor = System.Drawing.Color.Transparent
        Me.DataBasePicker1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataBasePicker1.Location = New System.Drawing.Point(12, 27)
        Me.DataBasePicker1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataBasePicker1.Name = "DataBasePicker1"
        Me.DataBasePicker1.Size = New System.Drawing.Size(526, 236)
        Me.DataBasePicker1.TabIndex = 0
        '
        'DB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(592, 450)
        Me.Controls.Add(Me.DataBasePicker1)
        Me.Name = "DB"
        Me.Text = "DB"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DataBasePicker1 As SmartOffice.SmartFiles.DataBasePicker
End Class
