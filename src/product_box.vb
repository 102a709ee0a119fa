''' <summary>
''' The information page (Tab = 1) and the version history page (Tab = 0) of the program.
''' </summary>
Public Class product_box

    Public WriteOnly Property Tab() As Integer
        Set(ByVal value As Integer)
            TabControl1.SelectedIndex = value
        End Set
    End Property

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.Close()
    End Sub

End Class
