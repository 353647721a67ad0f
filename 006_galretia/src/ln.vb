''' <summary>
''' The login dialog of main_load: a user is chosen by name and gives the password.
''' </summary>
Public Class ln
    ''' <summary>Lists the users by name (value: their number) and shows today's date.</summary>
    Private Sub ln_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim users As New security_center.userDataTable
            Dim ad As New security_centerTableAdapters.userTableAdapter
            ad.Fill(users)
            NameComboBox.DisplayMember = "name"
            NameComboBox.ValueMember = "num"
            NameComboBox.DataSource = users
        Catch ex As Exception
        End Try
        NumLabel1.Text = major.datee_simple_today()
    End Sub
End Class
