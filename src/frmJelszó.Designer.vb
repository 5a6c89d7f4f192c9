<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmJelszó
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJelszó))
        Me.txbJelszó = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.butMehet = New System.Windows.Forms.Button()
        Me.butMégse = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txbJelszó
        '
        Me.txbJelszó.Location = New System.Drawing.Point(108, 25)
        Me.txbJelszó.MaxLength = 15
        Me.txbJelszó.Name = "txbJelszó"
        Me.txbJelszó.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txbJelszó.Size = New System.Drawing.Size(110, 20)
        Me.txbJelszó.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(256, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Kérem, írja be a LiftCom készülék jelszavát!"
        '
        'butMehet
        '
        Me.butMehet.Location = New System.Drawing.Point(108, 51)
        Me.butMehet.Name = "butMehet"
        Me.butMehet.Size = New System.Drawing.Size(52, 29)
        Me.butMehet.TabIndex = 2
        Me.butMehet.Text = "Mehet"
        Me.butMehet.UseVisualStyleBackColor = True
        '
        'butMégse
        '
        Me.butMégse.Location = New System.Drawing.Point(166, 51)
        Me.butMégse.Name = "butMégse"
        Me.butMégse.Size = New System.Drawing.Size(52, 29)
        Me.butMégse.TabIndex = 3
        Me.butMégse.Text = "Mégse"
        Me.butMégse.UseVisualStyleBackColor = True
        '
        'frmJelszó
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(316, 96)
        Me.Controls.Add(Me.butMégse)
        Me.Controls.Add(Me.butMehet)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txbJelszó)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmJelszó"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txbJelszó As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents butMehet As System.Windows.Forms.Button
    Friend WithEvents butMégse As System.Windows.Forms.Button
End Class
