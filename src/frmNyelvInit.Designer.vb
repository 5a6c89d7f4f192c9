<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNyelvInit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNyelvInit))
        Me.grbNyelv = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbAlapnyelv = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.grbNyelv.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbNyelv
        '
        Me.grbNyelv.BackColor = System.Drawing.Color.Cyan
        Me.grbNyelv.Controls.Add(Me.Label1)
        Me.grbNyelv.Controls.Add(Me.cmbAlapnyelv)
        Me.grbNyelv.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.grbNyelv.Location = New System.Drawing.Point(4, 4)
        Me.grbNyelv.Name = "grbNyelv"
        Me.grbNyelv.Size = New System.Drawing.Size(283, 120)
        Me.grbNyelv.TabIndex = 38
        Me.grbNyelv.TabStop = False
        Me.grbNyelv.Text = "Nyelv/Language"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(65, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(164, 40)
        Me.Label1.TabIndex = 41
        Me.Label1.Text = "Válasszon nyelvet" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Choose a language"
        '
        'cmbAlapnyelv
        '
        Me.cmbAlapnyelv.BackColor = System.Drawing.Color.White
        Me.cmbAlapnyelv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbAlapnyelv.FormattingEnabled = True
        Me.cmbAlapnyelv.Items.AddRange(New Object() {"Magyar", "English"})
        Me.cmbAlapnyelv.Location = New System.Drawing.Point(57, 19)
        Me.cmbAlapnyelv.MaxDropDownItems = 40
        Me.cmbAlapnyelv.Name = "cmbAlapnyelv"
        Me.cmbAlapnyelv.Size = New System.Drawing.Size(159, 21)
        Me.cmbAlapnyelv.TabIndex = 36
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.Location = New System.Drawing.Point(99, 133)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 31)
        Me.Button1.TabIndex = 39
        Me.Button1.Text = "Ok"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmNyelvInit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(289, 167)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.grbNyelv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNyelvInit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LiftCom"
        Me.grbNyelv.ResumeLayout(False)
        Me.grbNyelv.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grbNyelv As System.Windows.Forms.GroupBox
    Friend WithEvents cmbAlapnyelv As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
