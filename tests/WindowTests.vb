''' <summary>
''' Drives the program's windows through their default instances, as its menus and palette do.
''' </summary>
Public Class WindowTests
    ''' <summary>
    ''' Form numbers of the first letter-window group, listed in the same order as their menu items.
    ''' </summary>
    Private Shared ReadOnly Boys As Integer() = {4, 5, 6, 7, 8, 9, 15, 16, 17, 18, 19, 22, 23, 24}
    ''' <summary>
    ''' Range(26, 23) yields 26 through 48, the second letter-window group; 49 and 50 are appended
    ''' later for the keyboard and the palette.
    ''' </summary>
    Private Shared ReadOnly Girls As Integer() = Enumerable.Range(26, 23).ToArray()

    Private Shared ReadOnly Property Forms As Global.xaunama.My.MyProject.MyForms
        Get
            Return Global.xaunama.My.MyProject.Forms
        End Get
    End Property

    Private Class StartProbe
        Inherits Global.xaunama.My.MyApplication

        Function MainFormAtStart() As Form
            ' OnCreateMainForm is protected, so only a subclass can call it; it assigns MainForm
            ' without starting the application's message loop.
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesForm1TheMainWindow()
        Assert.Same(Forms.Form1, New StartProbe().MainFormAtStart())
    End Sub

    <Fact>
    Public Sub EachMenuItemOpensItsWindowAgainAfterItIsClosed()
        ' Top-level items with drop-downs are replaced by their children and other items are kept,
        ' giving one flat list in menu order; any separator in the menu would make Cast throw.
        Dim items = Forms.Form1.MenuStrip1.Items.Cast(Of ToolStripMenuItem)().SelectMany(
            Function(menu) If(menu.HasDropDownItems, menu.DropDownItems.Cast(Of ToolStripMenuItem)(), {menu})).ToList()
        Dim numbers = Boys.Concat(Girls).Concat({49, 50}).ToList()
        Assert.Equal(numbers.Count, items.Count)
        For i = 0 To items.Count - 1
            ' The second opening proves that the default instance is rebuilt after Close disposed
            ' the first one.
            For Each opening In {1, 2}
                items(i).PerformClick()
                Dim window As Form = CallByName(Forms, "Form" & numbers(i), CallType.Get)
                Assert.True(window.Visible, $"Form{numbers(i)} is not shown")
                Assert.EndsWith(items(i).Text, window.Text)
                window.Close()
            Next
        Next
    End Sub

    <Fact>
    Public Sub EachLetterWindowListsNamesOfItsLetter()
        For Each n In Boys.Concat(Girls)
            Dim window As Form = CallByName(Forms, "Form" & n, CallType.Get)
            window.Show()
            ' The letter is the title's last space-separated word with every tatweel removed.
            Dim letter = window.Text.Split(" "c).Last().Replace("ـ", "")
            Dim names = window.Controls("wata").Text
            Assert.False(String.IsNullOrWhiteSpace(names), $"Form{n} lists no names")
            ' Splitting on line feed and trimming drops any carriage returns and blank lines.
            For Each name In names.Split(vbLf).Select(Function(line) line.Trim()).Where(Function(line) line <> "")
                Assert.True(name.StartsWith(letter, StringComparison.Ordinal), $"Form{n}: {name} does not begin with {letter}")
            Next
            window.Close()
        Next
    End Sub

    <Fact>
    Public Sub KeyboardItemOpensAFixedKeyboardWindow()
        Forms.Form1.ToolStripMenuItem49.PerformClick()
        Dim keyboard = Forms.Form49
        Assert.True(keyboard.Visible)
        Assert.Equal(FormBorderStyle.Fixed3D, keyboard.FormBorderStyle)
        Assert.False(keyboard.MaximizeBox)
        keyboard.Close()
    End Sub

    <Fact>
    Public Sub PaletteSquaresColourTheMainTextAndOkKeepsTheLast()
        Dim palette = Forms.Form50
        palette.Show()
        ' PictureBox has no PerformClick, so the protected OnClick is invoked through reflection
        ' to raise Click.
        Dim onClick = GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim last As Color
        For Each square In palette.Controls.OfType(Of PictureBox)()
            onClick.Invoke(square, {EventArgs.Empty})
            Assert.Equal(square.BackColor, Forms.Form1.wata.ForeColor)
            last = square.BackColor
        Next
        palette.Button1.PerformClick()
        ' OK must close and dispose the palette, not just hide it.
        Assert.True(palette.IsDisposed)
        Assert.Equal(last, Forms.Form1.wata.ForeColor)
    End Sub
End Class
