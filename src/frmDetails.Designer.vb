Partial Public Class frmDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mnuBack As System.Windows.Forms.MenuItem
    Friend WithEvents txtNameAdd As System.Windows.Forms.TextBox
    Friend WithEvents txtPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuBack = New System.Windows.Forms.MenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPhoneNo = New System.Windows.Forms.TextBox
        Me.txtNameAdd = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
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
        Me.Label1.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Size = New System.Drawing.Size(207, 26)
        Me.Label1.Text = "Number:"
        ' 
        'txtPhoneNo
        ' 
        Me.txtPhoneNo.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtPhoneNo.Location = New System.Drawing.Point(12, 49)
        Me.txtPhoneNo.Size = New System.Drawing.Size(217, 29)
        ' 
        'txtNameAdd
        ' 
        Me.txtNameAdd.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular)
        Me.txtNameAdd.Location = New System.Drawing.Point(12, 126)
        Me.txtNameAdd.Multiline = True
        Me.txtNameAdd.Size = New System.Drawing.Size(217, 128)
        ' 
        'Label2
        ' 
        Me.Label2.Font = New System.Drawing.Font("Nina", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(12, 97)
        Me.Label2.Size = New System.Drawing.Size(207, 25)
        Me.Label2.Text = "Name/Address:"
        ' 
        'frmDetails
        ' 
        Me.ClientSize = New System.Drawing.Size(240, 266)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPhoneNo)
        Me.Controls.Add(Me.txtNameAdd)
        Me.Controls.Add(Me.Label2)
        Me.Menu = Me.MainMenu1
        Me.Text = "Details"

    End Sub

End Class
