''' <summary>
''' Checks whether the typed text, with spaces removed, reads the same backwards, and shows the
''' verdict as a coloured label on txtCheck. The check button starts disabled on an empty box and is
''' enabled by any text change.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If txtPalindrome.Text = "" Then
            btnCheck.Enabled = False
        End If

    End Sub

    Private Sub TxtPalindrome_TextChanged(sender As Object, e As EventArgs) Handles txtPalindrome.TextChanged
        btnCheck.Enabled = True
    End Sub

    Private Sub TxtPalindrome_Clicked(sender As Object, e As EventArgs) Handles txtPalindrome.Click
        txtPalindrome.Text = ""
        txtCheck.ButtonText = ""
        txtCheck.BackColor = System.Drawing.Color.DimGray
    End Sub

    Private Sub BtnCheck_Click(sender As Object, e As EventArgs) Handles btnCheck.Click

        ' The placeholder text counts as empty input.
        If txtPalindrome.Text = "ENTER TEXT HERE" Then
            txtPalindrome.Text = ""
        End If

        Dim newText As String
        newText = txtPalindrome.Text.Replace(" ", String.Empty)

        Dim i As Integer
        Dim j As Integer
        i = 0
        ' j stays fixed at the last index, so j - i is the mirror position of i.
        j = newText.Length - 1

        While i < j
            ' For "abca", j is 3: "a" matches "a", then "b" differs from "c", so the loop exits
            ' with i = 1, which is below j.
            If newText(i) = newText(j - i) Then
                i = i + 1
            Else
                Exit While
            End If

        End While

        ' Empty input leaves j at -1, so it also passes this test.
        If i >= j Then
            If newText = "" Then
                txtPalindrome.Focus()

            Else
                txtCheck.BackColor = System.Drawing.Color.Green
                txtCheck.ButtonText = "PALINDROME"
            End If

        Else
            txtCheck.BackColor = System.Drawing.Color.Maroon
            txtCheck.ButtonText = "NOT PALINDROME"
        End If


    End Sub

    Private Sub LblClose_Click(sender As Object, e As EventArgs) Handles lblClose.Click
        Me.Close()
    End Sub

    Private Sub Minimize_Click(sender As Object, e As EventArgs) Handles minimize.Click
        Me.WindowState = System.Windows.Forms.FormWindowState.Minimized
    End Sub
End Class
