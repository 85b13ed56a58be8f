Public Class Form1

    Public Sub New()
        MyBase.New()

        'Chamada exigida pelo Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Exibe todas as fontes conhecidas por esta aplicação no Listbox.
        Dim fc As System.Drawing.Text.InstalledFontCollection = New System.Drawing.Text.InstalledFontCollection()

        lstFonte.Items.Clear()
        Dim fm As FontFamily
        For Each fm In fc.Families
            lstFonte.Items.Add(fm.Name)
        Next
        ' Selecting index 0 raises SelectedIndexChanged, which draws the first preview.
        lstFonte.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' One handler serves the size box, the list and every check box.
    ''' </summary>
    Private Sub txtSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSize.TextChanged, lstFonte.SelectedIndexChanged, chkUnderline.Click, chkItalic.Click, chkBold.Click, chkStrikeout.Click
        'Altera a fonte exibida.
        exibirFonte()
    End Sub

    Private Sub exibirFonte()

        Dim fst As System.Drawing.FontStyle = System.Drawing.FontStyle.Regular

        If chkBold.Checked Then fst = fst Or System.Drawing.FontStyle.Bold
        If chkItalic.Checked Then fst = fst Or System.Drawing.FontStyle.Italic
        If chkUnderline.Checked Then fst = fst Or System.Drawing.FontStyle.Underline
        If chkStrikeout.Checked Then fst = fst Or System.Drawing.FontStyle.Strikeout

        Dim tamanho As Single = 8
        ' Empty or non-numeric text leaves the default of 8.
        Try
            tamanho = Single.Parse(txtSize.Text)
        Catch ex As Exception

        End Try
        ' Not (x > 0) also rejects NaN, so zero, negative and NaN sizes fall back to 8, which the
        ' Font constructor would refuse.
        If Not (tamanho > 0) Then tamanho = 8

        Dim nome_fonte As String = "Times New Roman"
        If lstFonte.SelectedItem IsNot Nothing Then nome_fonte = lstFonte.SelectedItem.ToString

        ' A family that lacks the ticked style refuses the font; the sample then stays as it was.
        Try
            Dim fnt As New System.Drawing.Font(nome_fonte, tamanho, fst)
            Dim anterior As System.Drawing.Font = txtFonte.Font
            txtFonte.Font = fnt
            ' The font replaced is disposed, unless it is the form's own, which the sample shows until then.
            If anterior IsNot Me.Font Then anterior.Dispose()
        Catch ex As ArgumentException

        End Try
    End Sub

End Class
