<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Add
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblCharacters = New System.Windows.Forms.Label
        Me.txtCharacters = New System.Windows.Forms.TextBox
        Me.lblPinyin = New System.Windows.Forms.Label
        Me.txtPinyin = New System.Windows.Forms.TextBox
        Me.lblMeaning = New System.Windows.Forms.Label
        Me.txtMeaning = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblCharacters
        '
        Me.lblCharacters.AutoSize = True
        Me.lblCharacters.Location = New System.Drawing.Point(12, 15)
        Me.lblCharacters.Name = "lblCharacters"
        Me.lblCharacters.Text = "Characters"
        '
        'txtCharacters
        '
        Me.txtCharacters.Location = New System.Drawing.Point(90, 12)
        Me.txtCharacters.Name = "txtCharacters"
        Me.txtCharacters.Size = New System.Drawing.Size(180, 20)
        Me.txtCharacters.TabIndex = 0
        '
        'lblPinyin
        '
        Me.lblPinyin.AutoSize = True
        Me.lblPinyin.Location = New System.Drawing.Point(12, 45)
        Me.lblPinyin.Name = "lblPinyin"
        Me.lblPinyin.Text = "Pinyin"
        '
        'txtPinyin
        '
        Me.txtPinyin.Location = New System.Drawing.Point(90, 42)
        Me.txtPinyin.Name = "txtPinyin"
        Me.txtPinyin.Size = New System.Drawing.Size(180, 20)
        Me.txtPinyin.TabIndex = 1
        '
        'lblMeaning
        '
        Me.lblMeaning.AutoSize = True
        Me.lblMeaning.Location = New System.Drawing.Point(12, 75)
        Me.lblMeaning.Name = "lblMeaning"
        Me.lblMeaning.Text = "Meaning"
        '
        'txtMeaning
        '
        Me.txtMeaning.Location = New System.Drawing.Point(90, 72)
        Me.txtMeaning.Name = "txtMeaning"
        Me.txtMeaning.Size = New System.Drawing.Size(180, 20)
        Me.txtMeaning.TabIndex = 2
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(114, 105)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 26)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Location = New System.Drawing.Point(195, 105)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 26)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Add
        '
        Me.AcceptButton = Me.btnAdd
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(284, 143)
        Me.Controls.Add(Me.lblCharacters)
        Me.Controls.Add(Me.txtCharacters)
        Me.Controls.Add(Me.lblPinyin)
        Me.Controls.Add(Me.txtPinyin)
        Me.Controls.Add(Me.lblMeaning)
        Me.Controls.Add(Me.txtMeaning)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add More"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCharacters As System.Windows.Forms.Label
    Friend WithEvents txtCharacters As System.Windows.Forms.TextBox
    Friend WithEvents lblPinyin As System.Windows.Forms.Label
    Friend WithEvents txtPinyin As System.Windows.Forms.TextBox
    Friend WithEvents lblMeaning As System.Windows.Forms.Label
    Friend WithEvents txtMeaning As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
