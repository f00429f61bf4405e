''' <summary>
''' ブラウザーの痕跡削除: the options dialog, opened on its 痕跡削除 tab.
''' </summary>
Public Class Internet_Impression_Delete
    Inherits Optio

    Private Sub Internet_Impression_Delete_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.SelectedTab = TabPage3
    End Sub
End Class
