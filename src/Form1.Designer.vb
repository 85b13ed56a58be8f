Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form substitui o dispose Para limpar a lista de componentes.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: a rotina a seguir é exigida pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique aqui Usando o editor de código.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents chkBold As System.Windows.Forms.CheckBox
    Friend WithEvents chkItalic As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lstFonte As System.Windows.Forms.ListBox
    Friend WithEvents txtFonte As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents chkStrikeout As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSize = New System.Windows.Forms.TextBox
        Me.chkBold = New System.Windows.Forms.CheckBox
        Me.chkItalic = New System.Windows.Forms.CheckBox
        Me.chkStrikeout = New System.Windows.Forms.CheckBox
        Me.chkUnderline = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lstFonte = New System.Windows.Forms.ListBox
        Me.txtFonte = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Tamanho"
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(61, 8)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(32, 20)
        Me.txtSize.TabIndex = 1
        Me.txtSize.Text = "30"
        '
        'chkBold
        '
        Me.chkBold.Location = New System.Drawing.Point(16, 40)
        Me.chkBold.Name = "chkBold"
        Me.chkBold.Size = New System.Drawing.Size(88, 16)
        Me.chkBold.TabIndex = 2
        Me.chkBold.Text = "Bold"
        '
        'chkItalic
        '
        Me.chkItalic.Location = New System.Drawing.Point(16, 64)
        Me.chkItalic.Name = "chkItalic"
        Me.chkItalic.Size = New System.Drawing.Size(88, 16)
        Me.chkItalic.TabIndex = 3
        Me.chkItalic.Text = "Italic"
        '
        'chkStrikeout
        '
        Me.chkStrikeout.Location = New System.Drawing.Point(16, 112)
        Me.chkStrikeout.Name = "chkStrikeout"
        Me.chkStrikeout.Size = New System.Drawing.Size(88, 16)
        Me.chkStrikeout.TabIndex = 5
        Me.chkStrikeout.Text = "Strikeout"
        '
        'chkUnderline
        '
        Me.chkUnderline.Location = New System.Drawing.Point(16, 88)
        Me.chkUnderline.Name = "chkUnderline"
        Me.chkUnderline.Size = New System.Drawing.Size(88, 16)
        Me.chkUnderline.TabIndex = 4
        Me.chkUnderline.Text = "Underline"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(112, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(120, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Fontes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lstFonte
        '
        Me.lstFonte.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lstFonte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lstFonte.Location = New System.Drawing.Point(112, 24)
        Me.lstFonte.Name = "lstFonte"
        Me.lstFonte.Size = New System.Drawing.Size(188, 329)
        Me.lstFonte.TabIndex = 7
        '
        'txtFonte
        '
        Me.txtFonte.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFonte.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtFonte.Location = New System.Drawing.Point(306, 24)
        Me.txtFonte.Multiline = True
        Me.txtFonte.Name = "txtFonte"
        Me.txtFonte.Size = New System.Drawing.Size(322, 330)
        Me.txtFonte.TabIndex = 8
        Me.txtFonte.Text = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijk"
        '
        'Label3
        '
        Me.Label3.Anchor = (((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right))
        Me.Label3.Location = New System.Drawing.Point(240, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(388, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Exemplo"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(636, 366)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtFonte)
        Me.Controls.Add(Me.lstFonte)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkStrikeout)
        Me.Controls.Add(Me.chkUnderline)
        Me.Controls.Add(Me.chkItalic)
        Me.Controls.Add(Me.chkBold)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Exibir Fontes"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
