Partial Public Class frmAbout
    Inherits System.Windows.Forms.Form

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAbout As System.Windows.Forms.TextBox
    Friend WithEvents mnuBack As System.Windows.Forms.MenuItem

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAbout))
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuBack = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtAbout = New System.Windows.Forms.TextBox
        ' 
        'MainMenu1
        ' 
        Me.MainMenu1.MenuItems.Add(Me.mnuBack)
        ' 
        'mnuBack
        ' 
        Me.mnuBack.Text = "Back"
        ' 
        'Label1
        ' 
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(3, 12)
        Me.Label1.Size = New System.Drawing.Size(234, 22)
        Me.Label1.Text = "Pocket 110 ( v1.0b2 )"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        'Label2
        ' 
        Me.Label2.Font = New System.Drawing.Font("Nina", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.Location = New System.Drawing.Point(49, 34)
        Me.Label2.Size = New System.Drawing.Size(152, 18)
        Me.Label2.Text = "by Alex Example"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        ' 
        'txtAbout
        ' 
        Me.txtAbout.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular)
        Me.txtAbout.Location = New System.Drawing.Point(3, 67)
        Me.txtAbout.Multiline = True
        Me.txtAbout.Size = New System.Drawing.Size(234, 198)
        Me.txtAbout.Text = resources.GetString("txtAbout.Text")
        ' 
        'frmAbout
        ' 
        Me.ClientSize = New System.Drawing.Size(240, 266)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtAbout)
        Me.Menu = Me.MainMenu1
        Me.Text = "About"

    End Sub

End Class
