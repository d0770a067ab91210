<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Anaform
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
        Me.btn_ayarlar = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btn_ayarlar
        '
        Me.btn_ayarlar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn_ayarlar.Location = New System.Drawing.Point(12, 12)
        Me.btn_ayarlar.Name = "btn_ayarlar"
        Me.btn_ayarlar.Size = New System.Drawing.Size(100, 23)
        Me.btn_ayarlar.TabIndex = 0
        Me.btn_ayarlar.Text = "Ayarlar"
        Me.btn_ayarlar.UseVisualStyleBackColor = True
        '
        'Anaform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(220, 47)
        Me.Controls.Add(Me.btn_ayarlar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Anaform"
        Me.Text = "olaay"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_ayarlar As System.Windows.Forms.Button
End Class
