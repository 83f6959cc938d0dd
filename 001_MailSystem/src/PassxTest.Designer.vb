<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PassxTest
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
        Me.txtSafHali = New System.Windows.Forms.TextBox()
        Me.txtSifreliHali = New System.Windows.Forms.TextBox()
        Me.cmdSifrele = New System.Windows.Forms.Button()
        Me.cmdCoz = New System.Windows.Forms.Button()
        Me.txtCozulmusHali = New System.Windows.Forms.TextBox()
        Me.txtSifrem = New System.Windows.Forms.TextBox()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSafHali
        '
        Me.txtSafHali.Location = New System.Drawing.Point(12, 31)
        Me.txtSafHali.Name = "txtSafHali"
        Me.txtSafHali.Size = New System.Drawing.Size(612, 20)
        Me.txtSafHali.TabIndex = 0
        '
        'txtSifreliHali
        '
        Me.txtSifreliHali.Location = New System.Drawing.Point(12, 76)
        Me.txtSifreliHali.Name = "txtSifreliHali"
        Me.txtSifreliHali.Size = New System.Drawing.Size(612, 20)
        Me.txtSifreliHali.TabIndex = 1
        '
        'cmdSifrele
        '
        Me.cmdSifrele.Location = New System.Drawing.Point(633, 28)
        Me.cmdSifrele.Name = "cmdSifrele"
        Me.cmdSifrele.Size = New System.Drawing.Size(75, 23)
        Me.cmdSifrele.TabIndex = 2
        Me.cmdSifrele.Text = "Şifrele"
        Me.cmdSifrele.UseVisualStyleBackColor = True
        '
        'cmdCoz
        '
        Me.cmdCoz.Location = New System.Drawing.Point(633, 76)
        Me.cmdCoz.Name = "cmdCoz"
        Me.cmdCoz.Size = New System.Drawing.Size(75, 23)
        Me.cmdCoz.TabIndex = 3
        Me.cmdCoz.Text = "Çöz"
        Me.cmdCoz.UseVisualStyleBackColor = True
        '
        'txtCozulmusHali
        '
        Me.txtCozulmusHali.Location = New System.Drawing.Point(12, 174)
        Me.txtCozulmusHali.Name = "txtCozulmusHali"
        Me.txtCozulmusHali.Size = New System.Drawing.Size(612, 20)
        Me.txtCozulmusHali.TabIndex = 1
        '
        'txtSifrem
        '
        Me.txtSifrem.Location = New System.Drawing.Point(13, 116)
        Me.txtSifrem.Name = "txtSifrem"
        Me.txtSifrem.Size = New System.Drawing.Size(222, 20)
        Me.txtSifrem.TabIndex = 4
        Me.txtSifrem.Text = "<ENCRYPTION_PASSPHRASE>"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(43, 251)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(231, 214)
        Me.PictureEdit1.TabIndex = 5
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(338, 251)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(158, 23)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "SimpleButton1"
        '
        'PassxTest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 604)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.txtSifrem)
        Me.Controls.Add(Me.cmdCoz)
        Me.Controls.Add(Me.cmdSifrele)
        Me.Controls.Add(Me.txtCozulmusHali)
        Me.Controls.Add(Me.txtSifreliHali)
        Me.Controls.Add(Me.txtSafHali)
        Me.Name = "PassxTest"
        Me.Text = "PassxTest"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSafHali As System.Windows.Forms.TextBox
    Friend WithEvents txtSifreliHali As System.Windows.Forms.TextBox
    Friend WithEvents cmdSifrele As System.Windows.Forms.Button
    Friend WithEvents cmdCoz As System.Windows.Forms.Button
    Friend WithEvents txtCozulmusHali As System.Windows.Forms.TextBox
    Friend WithEvents txtSifrem As System.Windows.Forms.TextBox
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
End Class
