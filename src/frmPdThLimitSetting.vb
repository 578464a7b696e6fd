''' <summary>
''' Lets the user edit four stored limit values through a clsPdThSetting instance. On load, each
''' stored value is copied into its numeric control. OK writes the four control values back and then
''' closes the form, while Cancel closes without writing anything.
''' </summary>
Public Class frmPdThLimitSetting
    Private PdThSetting As clsPdThSetting = New clsPdThSetting()

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' The four values are written one at a time, and the form closes only after every call
        ' returns.
        PdThSetting.SetValue(clsPdThSetting.eKeys.PdOpenLimit, nudPdOpen.Value)
        PdThSetting.SetValue(clsPdThSetting.eKeys.PdShortLimit, nudPdShrt.Value)
        PdThSetting.SetValue(clsPdThSetting.eKeys.ThOpenLimit, nudThOpen.Value)
        PdThSetting.SetValue(clsPdThSetting.eKeys.ThShortLimit, nudThShort.Value)

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmPdThLimitSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each stored value passes through CInt before it is assigned to its control.
        nudPdOpen.Value = CInt(PdThSetting.GetValue(clsPdThSetting.eKeys.PdOpenLimit))
        nudPdShrt.Value = CInt(PdThSetting.GetValue(clsPdThSetting.eKeys.PdShortLimit))
        nudThOpen.Value = CInt(PdThSetting.GetValue(clsPdThSetting.eKeys.ThOpenLimit))
        nudThShort.Value = CInt(PdThSetting.GetValue(clsPdThSetting.eKeys.ThShortLimit))
    End Sub
End Class
