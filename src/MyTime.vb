Public Class MyTime

    Private Sub MyTimeIsOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyTimeIsOk.Click
        'скрываем форму, так как она работает с основной формой конфигуратора если делать иначе, то они будут конфликтовать
        Me.Visible = False
        ' Maximum 999999999 fits in Int32, so this conversion cannot overflow.
        My.Forms.ConfigForm.MassTimeEdit(Convert.ToInt32(Me.MyTimeValue.Value))
    End Sub
End Class
