''' <summary>
''' 商品配分表: one line per store and item of the plan, from the print lines of mFrmH8202MT (F6).
''' </summary>
Public Class RptH8202MT_Out

    Public Sub New()
        InitializeComponent()
        ' The maker columns name the supplier when the screen does.
        If gintSwitchMakerSiire <> 0 Then
            lblMAKER.Text = "仕入先"
            lblMAKER_NM.Text = "仕入先名"
        End If
    End Sub

End Class
