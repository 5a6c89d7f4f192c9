<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKommunikacio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKommunikacio))
        Me.labCsatlakozas = New System.Windows.Forms.Label()
        Me.butOkGomb = New System.Windows.Forms.Button()
        Me.labLetoltesFolyamatban = New System.Windows.Forms.Label()
        Me.labFirmware = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'labCsatlakozas
        '
        Me.labCsatlakozas.BackColor = System.Drawing.Color.White
        Me.labCsatlakozas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labCsatlakozas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labCsatlakozas.Location = New System.Drawing.Point(22, 9)
        Me.labCsatlakozas.Name = "labCsatlakozas"
        Me.labCsatlakozas.Size = New System.Drawing.Size(315, 20)
        Me.labCsatlakozas.TabIndex = 0
        Me.labCsatlakozas.Text = "Label1"
        Me.labCsatlakozas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'butOkGomb
        '
        Me.butOkGomb.Location = New System.Drawing.Point(138, 91)
        Me.butOkGomb.Name = "butOkGomb"
        Me.butOkGomb.Size = New System.Drawing.Size(75, 26)
        Me.butOkGomb.TabIndex = 1
        Me.butOkGomb.Text = "Ok"
        Me.butOkGomb.UseVisualStyleBackColor = True
        Me.butOkGomb.Visible = False
        '
        'labLetoltesFolyamatban
        '
        Me.labLetoltesFolyamatban.BackColor = System.Drawing.Color.Orange
        Me.labLetoltesFolyamatban.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labLetoltesFolyamatban.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labLetoltesFolyamatban.Location = New System.Drawing.Point(22, 66)
        Me.labLetoltesFolyamatban.Name = "labLetoltesFolyamatban"
        Me.labLetoltesFolyamatban.Size = New System.Drawing.Size(315, 20)
        Me.labLetoltesFolyamatban.TabIndex = 2
        Me.labLetoltesFolyamatban.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labLetoltesFolyamatban.Visible = False
        '
        'labFirmware
        '
        Me.labFirmware.BackColor = System.Drawing.Color.GreenYellow
        Me.labFirmware.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.labFirmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.labFirmware.Location = New System.Drawing.Point(22, 38)
        Me.labFirmware.Name = "labFirmware"
        Me.labFirmware.Size = New System.Drawing.Size(315, 20)
        Me.labFirmware.TabIndex = 3
        Me.labFirmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.labFirmware.Visible = False
        '
        'frmKommunikacio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(363, 125)
        Me.ControlBox = False
        Me.Controls.Add(Me.labFirmware)
        Me.Controls.Add(Me.labLetoltesFolyamatban)
        Me.Controls.Add(Me.butOkGomb)
        Me.Controls.Add(Me.labCsatlakozas)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKommunikacio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents labCsatlakozas As System.Windows.Forms.Label
    Friend WithEvents butOkGomb As System.Windows.Forms.Button
    Friend WithEvents labLetoltesFolyamatban As System.Windows.Forms.Label
    Friend WithEvents labFirmware As System.Windows.Forms.Label
End Class
