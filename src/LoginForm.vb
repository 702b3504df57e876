Imports System.Data.OleDb

Public Class LoginForm

    ''' <summary>
    ''' Order matters: a pending database move is applied before the connection string is built from
    ''' str_db_path. Only then is the shared connection reopened and the company list filled.
    ''' </summary>
    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Déplacement de la base de données demandé par FrmAdmin.LinkDatabase
        If My.Settings.edit_db_location <> Nothing Then
            Dim fbd As New FolderBrowserDialog
            fbd.Description = "Choisissez l'emplacement de la base de données"
            If fbd.ShowDialog() = Windows.Forms.DialogResult.OK Then
                My.Settings.str_db_path = Trim(fbd.SelectedPath)
            End If
            ' Cleared whether or not a folder was chosen, so the prompt comes once per request.
            My.Settings.edit_db_location = Nothing
            My.Settings.Save()
        End If

        Try
            ' Closed first, because the connection string of an open connection cannot be changed.
            If sqlcon.State <> ConnectionState.Closed Then sqlcon.Close()
            sqlcon.ConnectionString = ClassCon.ConnectionString()
            sqlcon.Open()
            Me.TblSocieteTableAdapter.Fill(Me.SlipChecksDataSet.TblSociete)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

        ' La société par défaut est rangée par son libellé
        If My.Settings.default_company <> Nothing Then
            CmbCompany.Text = My.Settings.default_company
        End If

    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Try
            ' All three fields must be filled, but the company is only checked for presence and is
            ' not part of the query.
            If CmbCompany.Text = Nothing Or TxtUsername.Text = Nothing Or TxtPassword.Text = Nothing Then
                MsgBox("Veuillez remplir tous les champs", MsgBoxStyle.Critical, "Connexion")
                Exit Sub
            End If

            ' User name and password are bound by position, in marker order.
            Dim command As New OleDbCommand("SELECT IDUser, Ty_pe FROM TblUser WHERE User_Login = ? AND Pass = ?", sqlcon)
            command.Parameters.AddWithValue("@User_Login", TxtUsername.Text)
            command.Parameters.AddWithValue("@Pass", TxtPassword.Text)
            Dim reader As OleDbDataReader = command.ExecuteReader
            Dim found As Boolean = reader.Read
            If found Then
                MainMenu.LblUsername.Text = TxtUsername.Text
                ' MainMenu gets the name as typed, the user's IDUser in the label's Tag and the
                ' Ty_pe value as the role text.
                MainMenu.LblUsername.Tag = reader.Item(0)
                MainMenu.LblRole.Text = reader.Item(1).ToString
            End If
            ' Closed on both paths before any message, so the shared connection is free for later
            ' commands.
            reader.Close()

            If Not found Then
                MsgBox("Nom d'utilisateur ou mot de passe incorrect", MsgBoxStyle.Critical, "Connexion")
                TxtPassword.Clear()
                TxtPassword.Focus()
                Exit Sub
            End If

            ' Hidden rather than closed, so the form stays alive behind MainMenu.
            MainMenu.Show()
            Me.Hide()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
