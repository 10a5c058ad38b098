<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim Animation7 As BunifuAnimatorNS.Animation = New BunifuAnimatorNS.Animation()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BunifuElipse1 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPalindrome = New WindowsFormsControlLibrary1.BunifuCustomTextbox()
        Me.BunifuElipse2 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCheck = New WindowsFormsControlLibrary1.BunifuThinButton()
        Me.Animator1 = New BunifuAnimatorNS.Animator(Me.components)
        Me.txtCheck = New WindowsFormsControlLibrary1.BunifuThinButton()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.minimize = New System.Windows.Forms.Label()
        Me.BunifuElipse3 = New Bunifu.Framework.UI.BunifuElipse(Me.components)
        Me.SuspendLayout()
        '
        'BunifuElipse1
        '
        Me.BunifuElipse1.ElipseRadius = 5
        Me.BunifuElipse1.TargetControl = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label1, BunifuAnimatorNS.DecorationType.None)
        Me.Label1.Font = New System.Drawing.Font("Century Schoolbook", 21.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gainsboro
        Me.Label1.Location = New System.Drawing.Point(56, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Padding = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.Label1.Size = New System.Drawing.Size(103, 35)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "am I a"
        '
        'txtPalindrome
        '
        Me.txtPalindrome.AllowDrop = True
        Me.txtPalindrome.BackColor = System.Drawing.Color.Gainsboro
        Me.txtPalindrome.BorderColor = System.Drawing.Color.SeaGreen
        Me.txtPalindrome.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPalindrome.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Animator1.SetDecoration(Me.txtPalindrome, BunifuAnimatorNS.DecorationType.None)
        Me.txtPalindrome.Font = New System.Drawing.Font("Code Next ExtraBold", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPalindrome.ForeColor = System.Drawing.SystemColors.InfoText
        Me.txtPalindrome.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtPalindrome.Location = New System.Drawing.Point(48, 104)
        Me.txtPalindrome.MaxLength = 1000
        Me.txtPalindrome.Name = "txtPalindrome"
        Me.txtPalindrome.Size = New System.Drawing.Size(464, 28)
        Me.txtPalindrome.TabIndex = 1
        Me.txtPalindrome.Text = "ENTER TEXT HERE"
        Me.txtPalindrome.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BunifuElipse2
        '
        Me.BunifuElipse2.ElipseRadius = 5
        Me.BunifuElipse2.TargetControl = Me.txtPalindrome
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Animator1.SetDecoration(Me.Label3, BunifuAnimatorNS.DecorationType.None)
        Me.Label3.Font = New System.Drawing.Font("Code Next ExtraBold", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.NavajoWhite
        Me.Label3.Location = New System.Drawing.Point(152, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(226, 39)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "PALINDROME?"
        '
        'btnCheck
        '
        Me.btnCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.btnCheck.BackgroundImage = CType(resources.GetObject("btnCheck.BackgroundImage"), System.Drawing.Image)
        Me.btnCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCheck.ButtonText = "Check if Palindrome"
        Me.btnCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.btnCheck, BunifuAnimatorNS.DecorationType.None)
        Me.btnCheck.Font = New System.Drawing.Font("Code Next ExtraBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheck.ForeColor = System.Drawing.Color.Gainsboro
        Me.btnCheck.ForeColorHoverState = System.Drawing.Color.White
        Me.btnCheck.Iconimage = Nothing
        Me.btnCheck.IconVisible = True
        Me.btnCheck.IconZoom = 0R
        Me.btnCheck.ImageIconOverlay = False
        Me.btnCheck.Location = New System.Drawing.Point(136, 152)
        Me.btnCheck.Margin = New System.Windows.Forms.Padding(1)
        Me.btnCheck.Name = "btnCheck"
        Me.btnCheck.Size = New System.Drawing.Size(280, 56)
        Me.btnCheck.TabIndex = 3
        '
        'Animator1
        '
        Me.Animator1.AnimationType = BunifuAnimatorNS.AnimationType.HorizSlide
        Me.Animator1.Cursor = Nothing
        Animation7.AnimateOnlyDifferences = True
        Animation7.BlindCoeff = CType(resources.GetObject("Animation7.BlindCoeff"), System.Drawing.PointF)
        Animation7.LeafCoeff = 0!
        Animation7.MaxTime = 1.0!
        Animation7.MinTime = 0!
        Animation7.MosaicCoeff = CType(resources.GetObject("Animation7.MosaicCoeff"), System.Drawing.PointF)
        Animation7.MosaicShift = CType(resources.GetObject("Animation7.MosaicShift"), System.Drawing.PointF)
        Animation7.MosaicSize = 0
        Animation7.Padding = New System.Windows.Forms.Padding(0)
        Animation7.RotateCoeff = 0!
        Animation7.RotateLimit = 0!
        Animation7.ScaleCoeff = CType(resources.GetObject("Animation7.ScaleCoeff"), System.Drawing.PointF)
        Animation7.SlideCoeff = CType(resources.GetObject("Animation7.SlideCoeff"), System.Drawing.PointF)
        Animation7.TimeCoeff = 0!
        Animation7.TransparencyCoeff = 0!
        Me.Animator1.DefaultAnimation = Animation7
        '
        'txtCheck
        '
        Me.txtCheck.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.txtCheck.BackColor = System.Drawing.Color.DimGray
        Me.txtCheck.BackgroundImage = CType(resources.GetObject("txtCheck.BackgroundImage"), System.Drawing.Image)
        Me.txtCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.txtCheck.ButtonText = ""
        Me.txtCheck.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.txtCheck, BunifuAnimatorNS.DecorationType.None)
        Me.txtCheck.Font = New System.Drawing.Font("Code Next ExtraBold", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCheck.ForeColor = System.Drawing.Color.Gainsboro
        Me.txtCheck.ForeColorHoverState = System.Drawing.Color.Transparent
        Me.txtCheck.Iconimage = Nothing
        Me.txtCheck.IconVisible = True
        Me.txtCheck.IconZoom = 0R
        Me.txtCheck.ImageIconOverlay = False
        Me.txtCheck.Location = New System.Drawing.Point(136, 224)
        Me.txtCheck.Margin = New System.Windows.Forms.Padding(1)
        Me.txtCheck.Name = "txtCheck"
        Me.txtCheck.Size = New System.Drawing.Size(280, 56)
        Me.txtCheck.TabIndex = 4
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.lblClose, BunifuAnimatorNS.DecorationType.None)
        Me.lblClose.Font = New System.Drawing.Font("Gill Sans MT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClose.ForeColor = System.Drawing.Color.Gainsboro
        Me.lblClose.Location = New System.Drawing.Point(536, 0)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(22, 27)
        Me.lblClose.TabIndex = 5
        Me.lblClose.Text = "x"
        '
        'minimize
        '
        Me.minimize.AutoSize = True
        Me.minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Animator1.SetDecoration(Me.minimize, BunifuAnimatorNS.DecorationType.None)
        Me.minimize.Font = New System.Drawing.Font("Gill Sans MT", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.minimize.ForeColor = System.Drawing.Color.Gainsboro
        Me.minimize.Location = New System.Drawing.Point(504, -8)
        Me.minimize.Name = "minimize"
        Me.minimize.Size = New System.Drawing.Size(22, 27)
        Me.minimize.TabIndex = 5
        Me.minimize.Text = "_"
        '
        'BunifuElipse3
        '
        Me.BunifuElipse3.ElipseRadius = 20
        Me.BunifuElipse3.TargetControl = Me.txtCheck
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkSlateGray
        Me.ClientSize = New System.Drawing.Size(571, 301)
        Me.Controls.Add(Me.minimize)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.txtCheck)
        Me.Controls.Add(Me.btnCheck)
        Me.Controls.Add(Me.txtPalindrome)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Animator1.SetDecoration(Me, BunifuAnimatorNS.DecorationType.None)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "PalindromeMe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents BunifuElipse1 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents txtPalindrome As WindowsFormsControlLibrary1.BunifuCustomTextbox
    Friend WithEvents Label1 As Label
    Friend WithEvents BunifuElipse2 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents Label3 As Label
    Friend WithEvents btnCheck As WindowsFormsControlLibrary1.BunifuThinButton
    Friend WithEvents Animator1 As BunifuAnimatorNS.Animator
    Friend WithEvents txtCheck As WindowsFormsControlLibrary1.BunifuThinButton
    Friend WithEvents BunifuElipse3 As Bunifu.Framework.UI.BunifuElipse
    Friend WithEvents minimize As Label
    Friend WithEvents lblClose As Label
End Class
