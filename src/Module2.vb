' Keeps one shared OleDb connection to economic_growth.accdb in the application's data directory,
' plus numeric textbox checks and fixed message boxes. connectDatabase must run before conn is
' used; DisconnectDatabase closes only an open connection, so a second call does nothing.
Imports System.Data.OleDb

Module Module2


    Public strConnString As String
    Public conn As New OleDbConnection
    Public Sub connectDatabase()
        strConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=|DataDirectory|\economic_growth.accdb;Persist Security Info=False;"
        conn.ConnectionString = strConnString
        conn.Open()
    End Sub

    Public Sub DisconnectDatabase()
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
    End Sub

    Public Function IsValidTextbox(ByVal TxtBox As TextBox) As Boolean
        If IsNumeric(TxtBox.Text) Then
            ' Rewrites valid input with two decimals, so 3.456 becomes 3.46 and 7 becomes 7.00.
            TxtBox.Text = Format(CDbl(TxtBox.Text), "0.00")
            Return True
        Else
            TxtBox.Focus()
            TxtBox.SelectAll()
            Return False
        End If
    End Function

    Public Function IsValidTextboxForNumbers(ByVal TxtBox As TextBox) As Boolean


        If IsNumeric(TxtBox.Text) Then
            ' Rounds to a whole number, so 12.6 becomes 13; invalid text is cleared here rather
            ' than selected.
            TxtBox.Text = Format(CDbl(TxtBox.Text), "0")
            Return True
        Else
            TxtBox.Focus()
            TxtBox.Text = ""
            Return False
        End If
    End Function

    Public Sub ShowError()
        MsgBox("Error!", vbInformation, "WARNING")

    End Sub

    Public Sub ShowGranted()
        MsgBox("Access Granted!", vbInformation, "SUCCESS")

    End Sub

    Public Sub ShowErrorDuplicate()
        MsgBox("Record Exist!", vbInformation, "ERROR")

    End Sub

    Public Sub ChangePassword()
        MsgBox("Password Change!", vbInformation, "SUCCESS")

    End Sub

    Public Sub PasswordDontMatch()
        MsgBox("Password Dont Match!", vbInformation, "SUCCESS")

    End Sub



End Module
