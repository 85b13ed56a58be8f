Imports System.Reflection

' Each test shows a new Form1, so that its Load runs as at the program's start, and reaches its
' controls by name.
Public Class Form1Tests

    Private Shared Function Mostrar() As exibirFontes.Form1
        Dim form As New exibirFontes.Form1()
        form.Show()
        Return form
    End Function

    Private Shared Function Amostra(form As Form) As Font
        Return form.Controls("txtFonte").Font
    End Function

    ''' <summary>
    ''' Invokes the protected OnClick through reflection; because it is virtual, the checkbox's own
    ''' override runs, so it reacts as to a real click.
    ''' </summary>
    Private Shared Sub Clicar(form As Form, nome As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.Controls(nome), {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Start_MakesForm1TheMainForm()
        ' MyApplication is reached by name from Form1's assembly, and its non-public constructor
        ' is allowed by passing True.
        Dim tipo As Type = GetType(exibirFontes.Form1).Assembly.GetType("exibirFontes.My.MyApplication")
        Dim app As Object = Activator.CreateInstance(tipo, True)
        ' OnCreateMainForm sets MainForm, which is read back without running the application loop.
        tipo.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Dim principal As Object = tipo.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(app)
        Assert.IsType(Of exibirFontes.Form1)(principal)
        ' Late-bound call on Object, so that the created form is released.
        principal.Dispose()
    End Sub

    <Fact>
    Public Sub Load_ListsEveryFamilyAndShowsTheFirst()
        Using form = Mostrar()
            Dim lista As ListBox = form.Controls("lstFonte")
            ' The list must match the installed families both in content and in order.
            Dim nomes = New Text.InstalledFontCollection().Families.Select(Function(f) f.Name).ToArray()
            Assert.Equal(nomes, lista.Items.Cast(Of String)().ToArray())
            Assert.Equal(0, lista.SelectedIndex)
            Assert.Equal(nomes(0), Amostra(form).Name)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAFont_ShowsTheSampleInIt()
        Using form = Mostrar()
            Dim lista As ListBox = form.Controls("lstFonte")
            ' Picks any name differing from the first, so the selection really changes; this
            ' throws if fewer than two distinct families are installed.
            Dim outra As String = lista.Items.Cast(Of String)().First(Function(n) n <> lista.Items(0).ToString())
            lista.SelectedItem = outra
            Assert.Equal(outra, Amostra(form).Name)
        End Using
    End Sub

    <Fact>
    Public Sub TypingASize_ShowsTheSampleAtIt()
        Using form = Mostrar()
            form.Controls("txtSize").Text = "14"
            Assert.Equal(14, Amostra(form).Size)
        End Using
    End Sub

    <Fact>
    Public Sub Size_FallsBackTo8WhenEmptyNotANumberZeroOrNegative()
        Using form = Mostrar()
            For Each texto In {"", "abc", "0", "-5"}
                ' Resetting to 14 first makes each bad value a real text change, so a size of 8
                ' can only come from the fallback, not from the previous pass, e.g. "14" then "0"
                ' gives 8.
                form.Controls("txtSize").Text = "14"
                form.Controls("txtSize").Text = texto
                Assert.Equal(8, Amostra(form).Size)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClickingStyles_CombinesThemAndASecondClickTakesOneOff()
        Using form = Mostrar()
            ' Each click adds one style flag to the sample's font.
            For Each nome In {"chkBold", "chkItalic", "chkUnderline", "chkStrikeout"}
                Clicar(form, nome)
            Next
            Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, Amostra(form).Style)
            ' A second click on Bold removes only Bold and keeps the other three flags.
            Clicar(form, "chkBold")
            Assert.Equal(FontStyle.Italic Or FontStyle.Underline Or FontStyle.Strikeout, Amostra(form).Style)
        End Using
    End Sub

End Class
