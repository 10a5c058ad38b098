' Drives Form1 through its controls' own events, as a user's clicks and typing do. Typing leaves
' upper case (the input box's CharacterCasing), so the phrases are given in upper case.
Public Class Form1Tests
    ''' <summary>
    ''' Raises the named child's Click event without mouse input by calling the protected
    ''' Control.OnClick through reflection. The name is looked up among the form's direct children
    ''' only, so a control nested inside a panel would not be found.
    ''' </summary>
    Private Shared Sub ClickOn(form As Form, name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.Controls(name), {EventArgs.Empty})
    End Sub

    ' Types the phrase, clicks the check button (which takes the focus) and returns the result panel.
    Private Shared Function Check(form As Form, phrase As String) As Object
        form.Controls("txtPalindrome").Text = phrase
        ' Focus succeeds only on a shown form, which is why every test gets its form from Shown.
        ' Moving the focus here lets NothingToCheckGivesNoVerdict see the form hand it back to the
        ' input box.
        form.Controls("btnCheck").Focus()
        ClickOn(form, "btnCheck")
        Return form.Controls("txtCheck")
    End Function

    ''' <summary>
    ''' The panel is typed Object, so ButtonText is resolved late, at run time.
    ''' </summary>
    Private Shared Sub AssertPanel(panel As Object, text As String, color As Color)
        Assert.Equal(text, panel.ButtonText)
        Assert.Equal(color, panel.BackColor)
    End Sub

    ''' <summary>
    ''' Shows the form so that its start-up code runs and its controls can take the focus.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub StartShowsPlaceholderAndBlankPanel()
        Using form = Shown()
            Assert.Equal("PalindromeMe", form.Text)
            Assert.Equal("ENTER TEXT HERE", form.Controls("txtPalindrome").Text)
            ' An empty DimGray panel is the "no verdict" state that later tests expect after a
            ' reset.
            AssertPanel(form.Controls("txtCheck"), "", Color.DimGray)
            Assert.True(form.Controls("btnCheck").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CheckGivesVerdictIgnoringSpaces()
        Using form = Shown()
            ' With its spaces removed, NEVERODDOREVEN reads the same backwards. With the spaces
            ' kept it does not, so PALINDROME here shows that spaces are ignored.
            Dim panel As Object = Check(form, "NEVER ODD OR EVEN")
            AssertPanel(panel, "PALINDROME", Color.Green)

            ' The same panel object is checked again, so a verdict replaces the previous one
            ' rather than creating a new control.
            Check(form, "HELLO THERE")
            AssertPanel(panel, "NOT PALINDROME", Color.Maroon)
        End Using
    End Sub

    <Fact>
    Public Sub NothingToCheckGivesNoVerdict()
        Using form = Shown()
            Dim box As Control = form.Controls("txtPalindrome")
            ' Both a whitespace-only entry and the placeholder text count as nothing to check.
            ' After each, the focus has moved back from the button to the box.
            For Each phrase In {"   ", "ENTER TEXT HERE"}
                AssertPanel(Check(form, phrase), "", Color.DimGray)
                Assert.True(box.Focused)
            Next
            Assert.Equal("", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingInputBoxStartsOver()
        Using form = Shown()
            Dim panel As Object = Check(form, "ABBA")
            ClickOn(form, "txtPalindrome")
            Assert.Equal("", form.Controls("txtPalindrome").Text)
            AssertPanel(panel, "", Color.DimGray)
        End Using
        ' The text is emptied before the form is shown, so the button is disabled from the start,
        ' and typing a single letter enables it again.
        Using form As New Form1()
            form.Controls("txtPalindrome").Text = ""
            form.Show()
            Assert.False(form.Controls("btnCheck").Enabled)
            form.Controls("txtPalindrome").Text = "A"
            Assert.True(form.Controls("btnCheck").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub CloseEndsTheWindow()
        ' There is no Using block because Close on a modeless form disposes it, which IsDisposed
        ' then shows.
        Dim form = Shown()
        ClickOn(form, "lblClose")
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub MinimiseMinimisesTheWindow()
        Using form = Shown()
            ClickOn(form, "minimize")
            ' The window state may change only once window messages are processed, so the loop
            ' pumps them for up to five seconds before asserting.
            Dim deadline = DateTime.Now.AddSeconds(5)
            While form.WindowState <> FormWindowState.Minimized AndAlso DateTime.Now < deadline
                Application.DoEvents()
            End While
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub RuleComparesEachLetterWithItsMirror()
        Using form = Shown()
            For Each phrase In {"A", "ABA", "ABBA"}
                Assert.Equal("PALINDROME", Check(form, phrase).ButtonText)
            Next
            ' Each failing phrase breaks at a different mirrored pair. AB fails at the ends, ABCDA
            ' at B against D, and ABXYBA only at the middle X against Y.
            For Each phrase In {"AB", "ABCDA", "ABXYBA"}
                Assert.Equal("NOT PALINDROME", Check(form, phrase).ButtonText)
            Next
        End Using
    End Sub
End Class
