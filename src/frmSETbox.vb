''' <summary>
''' A text entry dialog that centres itself over the makeTBLhtml form when it loads. It starts with
''' an empty result and Cancel set to True. The Set button copies txthtml_child into returnTEXT,
''' clears Cancel and closes. A caller should check Cancel before using returnTEXT.
''' </summary>
Public Class frmSETbox

    Private Sub frmSETbox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'バッファクリア
        mreturnTEXT = vbNullString
        ' Defaulting to True means closing the window any way other than the Set button reports a
        ' cancel.
        mblnCancel = True

        ' Centres vertically over makeTBLhtml: a parent with Top 100 and Height 600 and this
        ' form's Height 200 give 100 + 400/2 = 300.
        Me.Top = CInt(My.Forms.makeTBLhtml.Top + (My.Forms.makeTBLhtml.Height - Me.Height) / 2)

        Me.Left = CInt(My.Forms.makeTBLhtml.Left + (My.Forms.makeTBLhtml.Width - Me.Width) / 2)

    End Sub

    '戻り値用文字列
    Private mreturnTEXT As String
    Public Property returnTEXT() As String
        Get
            Return mreturnTEXT
        End Get
        Set(ByVal value As String)
            mreturnTEXT = value
        End Set
    End Property

    '戻り値キャンセルフラグ
    Private mblnCancel As Boolean
    Public Property Cancel() As Boolean
        Get
            Return mblnCancel
        End Get
        Set(ByVal value As Boolean)
            mblnCancel = value
        End Set
    End Property

    Private Sub cmdset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdset.Click
        mreturnTEXT = txthtml_child.Text
        ' This is the only place the flag becomes False.
        mblnCancel = False
        Me.Close()
    End Sub

    Private Sub cmdcancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdcancel.Click
        mblnCancel = True
        Me.Close()
    End Sub
End Class
