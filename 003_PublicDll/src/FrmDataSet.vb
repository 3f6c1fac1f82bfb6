' Edits, tests and saves database connection settings for this machine. Load warns if
' ApplictionStart.dll is absent and needs the config folder under the startup path. Without that
' folder, save and exit are disabled and CPF stays Nothing, so FormClosed writes nothing. With it,
' Load builds CPF, may generate the Label3 value, and passes the text boxes to GetAutoSetXmltoXML.
' Save and FormClosed call WriteSetXML only after the typed computer name matches COMPUTERNAME.
' Closing, which fires first, calls saveSetting on its own.
Imports System.Windows.Forms
Imports PublicDll.DllDataUse
Imports System.IO
Imports System.Data.OleDb
Public Class FrmDataSet
    ''' <summary>
    ''' Set only in Load, and only when the config folder exists.
    ''' </summary>
    Dim CPF As BaudrateList
    ''' <summary>
    ''' True after a Test click that returned a table; Save resets it.
    ''' </summary>
    Dim bTest As Boolean = False
    Dim db As Database
    Dim DvInfo As DataView

    Private Sub FrmDataSet_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Load found no config folder (no CPF) and refused to save: nothing is written.
        If CPF Is Nothing Then Exit Sub
        ' In VB, comparing a string with Nothing treats Nothing as "", so this catches a blank or
        ' all-space name.
        If txtComputer.Text.Trim = Nothing Then

            MessageBox.Show("请填写用户计算机名！", "提示")
            txtComputer.Focus()
            Exit Sub
        End If
        Dim str As String = Environment.GetEnvironmentVariable("COMPUTERNAME").Trim
        ' Both sides are trimmed, so a typed " PC01 " on machine PC01 matches and the settings are
        ' saved to CPF and to the XML.
        If txtComputer.Text.Trim = str Then

            CPF.txtsave(str, txtPwd.Text)
            WriteSetXML(txtUser.Text, txtPwd.Text, txtServer.Text, txtDbName.Text, txtIP.Text, txtComputer.Text)
        Else
            ' FormClosed cannot cancel, so on a mismatch the form still closes, without saving.
            MessageBox.Show("请填写计算机名是" & str & "！", "提示")
            txtComputer.Focus()
        End If

    End Sub

    Private Sub btnTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTest.Click
        Try
            Dim dt As DataTable = DataTableFromText(txtIP.Text.Trim, txtDbName.Text.Trim, txtUser.Text.Trim, txtPwd.Text.Trim, txtServer.Text.Trim, ConnKey)
            ' A Nothing table counts as a failed connection, and so does any exception.
            If dt Is Nothing Then
                MessageBox.Show("连接失败！", "提示")
                bTest = False
            Else
                MessageBox.Show("连接成功！", "提示")
                bTest = True
            End If
        Catch ex As Exception
            bTest = False

            MessageBox.Show("写入文件失败:" & ex.Message, "提示")
        End Try

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            If txtComputer.Text.Trim = Nothing Then

                MessageBox.Show("请填写用户计算机名！", "提示")
                txtComputer.Focus()
                Exit Sub
            End If
            Dim str As String = Environment.GetEnvironmentVariable("COMPUTERNAME").Trim
            ' Unlike FormClosed, Save writes only the XML and never calls CPF.txtsave.
            If txtComputer.Text.Trim <> str Then

                MessageBox.Show("请填写计算机名是" & str & "！", "提示")
                txtComputer.Focus()
                Exit Sub
            End If

            bTest = False
            WriteSetXML(txtUser.Text, txtPwd.Text, txtServer.Text, txtDbName.Text, txtIP.Text, txtComputer.Text)
        Catch ex As Exception
            MessageBox.Show("写入文件失败:" & ex.Message, "提示")
        End Try
    End Sub


    Private Sub FrmDataSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.WindowState = FormWindowState.Maximized
            Dim PublicXMLPath As String
            ' File.Exists returns a Boolean, and comparing it with 0 means False. A missing DLL
            ' only warns, and Load goes on.
            If File.Exists("ApplictionStart.dll") = 0 Then

                MessageBox.Show("需要放置ApplictionStart.dll 到文件目录！", "提示")

            End If
            ' Prefilled from the environment, so the default passes the computer-name check.
            txtComputer.Text = Environment.GetEnvironmentVariable("COMPUTERNAME").Trim
            If Not Directory.Exists(Application.StartupPath & "\" & ConfigName) Then
                MessageBox.Show("需要放置配置文件到文件目录！", "提示")
                btnSave.Enabled = False
                btnExit.Enabled = False
                Exit Sub

            Else

                CPF = New BaudrateList(Application.StartupPath & "\" & ConfigName)
                ' Only when Label3 is still empty does Load generate a value from "001" and save
                ' it with savesystypeset, as btnCreat does.
                If Label3.Text = "" Then
                    Label3.Text = CPF.Ycjx
                    Dim cy As New CreatYCJX
                    Label3.Text = cy.createycjx("001")
                    cy.savesystypeset(Label3.Text)

                End If
            End If

            ' On True, the password in txtPwd is stored under ConnKey; on False, only a warning is
            ' shown and the form stays usable.
            If GetAutoSetXmltoXML(PublicXMLPath, txtIP.Text, txtDbName.Text, txtUser.Text, txtPwd.Text, txtServer.Text, txtComputer.Text.Trim) = True Then
                txtsave(ConnKey, txtPwd.Text)
            Else

                MessageBox.Show("远程文件操作错误！，请联系软件用户！", "提示")

            End If
        Catch ex As Exception
            MessageBox.Show("打开文件失败:" & ex.Message, "提示")
        End Try

    End Sub

    Private Sub btnCreatYCJX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreat.Click
        Try
            Dim cy As New CreatYCJX
            Label3.Text = cy.createycjx("001")
            cy.savesystypeset(Label3.Text)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnBAKUP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim ScBak As New FrmBakUp
            ' Opens FrmBakUp modally, with its path prefilled to the DbBak folder under the
            ' startup path.
            ScBak.txtPath.Text = Application.StartupPath & "\DbBak"
            ScBak.StartPosition = FormStartPosition.CenterScreen
            ScBak.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Closing fires before FormClosed, so these four fields are saved before the computer-name
    ''' check runs. SaveSetting refuses an empty name, so nothing is saved while the user, password
    ''' or port is empty (as when Load stopped without the config folder).
    ''' </summary>
    Private Sub FrmDataSet_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' The database name may be empty; an empty user, password or server skips the save.
        If txtUser.Text = "" OrElse txtPwd.Text = "" OrElse txtServer.Text = "" Then Exit Sub
        saveSetting(txtUser.Text, txtPwd.Text, txtServer.Text, txtDbName.Text)
    End Sub


End Class
