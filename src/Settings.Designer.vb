<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Settings))
        Me.cmd_close = New System.Windows.Forms.Button()
        Me.cmd_save_pc_com = New System.Windows.Forms.Button()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.txt_settings = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'cmd_close
        '
        Me.cmd_close.Location = New System.Drawing.Point(12, 85)
        Me.cmd_close.Name = "cmd_close"
        Me.cmd_close.Size = New System.Drawing.Size(111, 23)
        Me.cmd_close.TabIndex = 7
        Me.cmd_close.Text = "close"
        Me.cmd_close.UseVisualStyleBackColor = True
        '
        'cmd_save_pc_com
        '
        Me.cmd_save_pc_com.Location = New System.Drawing.Point(12, 56)
        Me.cmd_save_pc_com.Name = "cmd_save_pc_com"
        Me.cmd_save_pc_com.Size = New System.Drawing.Size(111, 23)
        Me.cmd_save_pc_com.TabIndex = 6
        Me.cmd_save_pc_com.Text = "save"
        Me.cmd_save_pc_com.UseVisualStyleBackColor = True
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.Location = New System.Drawing.Point(12, 9)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(78, 13)
        Me.lb1.TabIndex = 5
        Me.lb1.Text = "pc-portnumber:"
        '
        'txt_settings
        '
        Me.txt_settings.Location = New System.Drawing.Point(12, 30)
        Me.txt_settings.Name = "txt_settings"
        Me.txt_settings.Size = New System.Drawing.Size(111, 20)
        Me.txt_settings.TabIndex = 4
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(152, 112)
        Me.Controls.Add(Me.cmd_close)
        Me.Controls.Add(Me.cmd_save_pc_com)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.txt_settings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd_close As System.Windows.Forms.Button
    Friend WithEvents cmd_save_pc_com As System.Windows.Forms.Button
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents txt_settings As System.Windows.Forms.TextBox
End Class
