<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Warnings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Warnings))
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.lb_warnung = New System.Windows.Forms.Label()
        Me.pb_warnung = New System.Windows.Forms.PictureBox()
        CType(Me.pb_warnung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(188, 171)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "OK"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'lb_warnung
        '
        Me.lb_warnung.AutoSize = True
        Me.lb_warnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_warnung.Location = New System.Drawing.Point(23, 24)
        Me.lb_warnung.Name = "lb_warnung"
        Me.lb_warnung.Size = New System.Drawing.Size(0, 16)
        Me.lb_warnung.TabIndex = 1
        '
        'pb_warnung
        '
        Me.pb_warnung.Image = My.Resources.Resources.warnung
        Me.pb_warnung.Location = New System.Drawing.Point(357, -1)
        Me.pb_warnung.Name = "pb_warnung"
        Me.pb_warnung.Size = New System.Drawing.Size(75, 52)
        Me.pb_warnung.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_warnung.TabIndex = 2
        Me.pb_warnung.TabStop = False
        '
        'Warnings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Red
        Me.ClientSize = New System.Drawing.Size(431, 206)
        Me.Controls.Add(Me.pb_warnung)
        Me.Controls.Add(Me.lb_warnung)
        Me.Controls.Add(Me.btn_ok)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Warnings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warnung"
        CType(Me.pb_warnung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents lb_warnung As System.Windows.Forms.Label
    Friend WithEvents pb_warnung As System.Windows.Forms.PictureBox
End Class
