' A form whose Button1 click, routed through Test, opens ComboBox1's drop-down list.
Imports MicroFour.StrataFrame.UI.Windows.Forms
Public Class Form1
    Inherits MicroFour.StrataFrame.UI.Windows.Forms.StandardForm

    Private Sub Test()

        ' Setting DroppedDown to True shows the list without the user clicking the combo box.
        Me.ComboBox1.DroppedDown = True

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Test()
    End Sub
End Class
