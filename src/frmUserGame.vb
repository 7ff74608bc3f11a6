' Collects a title, name and game type from the player, then hides this form and opens a frmGame
' under the same MDI parent. The name and type reach frmGame only by being written into its
' txtName and lblType controls before it is shown.
Option Strict Off
Option Explicit On
Public Class frmUserGame

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Dim response As Integer
        ' Only Yes closes the form.
        response = MsgBox("Are you sure you want to cancel the game?", MsgBoxStyle.YesNo, "Exit Game")
        If response = MsgBoxResult.Yes Then
            Close()
        End If
    End Sub

    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        ' An empty name shows a warning and keeps this form open, while whitespace alone still
        ' passes.
        If Not txtUserName.Text = "" Then
            Dim UserName As String
            If rdoMr.Checked = True Then
                UserName = rdoMr.Text
            End If
            If rdoMs.Checked = True Then
                UserName = rdoMs.Text
            End If
            If rdoMrs.Checked = True Then
                UserName = rdoMrs.Text
            End If
            ' The title is joined straight to the name with no separator.
            UserName = UserName & txtUserName.Text
            Dim varType As Integer
            ' The type is sent as text, so choosing Phrase sets lblType to "2".
            If rdoWords.Checked = True Then varType = 1
            If rdoPhrase.Checked = True Then varType = 2
            Me.Hide()
            Dim Frm As frmGame = New frmGame

            Frm.txtName.Text = UserName
            Frm.lblType.Text = CStr(varType)

            Frm.MdiParent = Me.MdiParent
            Frm.Show()
        Else
            MsgBox("Please provide us our name", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Need Name")
        End If

    End Sub

    Private Sub frmUserGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These defaults ensure cmdPlay finds a title and a type already checked.
        rdoMr.Checked = True
        rdoWords.Checked = True
    End Sub
End Class
