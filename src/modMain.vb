Module modMain

    Public Sub Main(ByVal args() As String)
        If args.Length > 0 Then
            ' The listing's number, then one argument for each line of its name/address.
            Dim details As New frmDetails()
            details.txtPhoneNo.Text = args(0)
            details.txtNameAdd.Text = String.Join(vbCrLf, args, 1, args.Length - 1)
            Application.Run(details)
        Else
            Dim about As New frmAbout()
            about.ShowDialog()
        End If
    End Sub

End Module
