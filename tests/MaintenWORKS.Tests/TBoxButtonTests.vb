''' <summary>
''' The TBoxButton control library: a text box with a "..." button, placed on a shown form.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class TBoxButtonTests

    <Test>
    Public Sub TheBoxHasRoomToTypeAndTheButtonRaisesTastoPremuto()
        Using f As New Form
            Dim control As New TBoxButton.TBoxButton With {.Width = 160}
            f.Controls.Add(control)
            f.Show()
            Application.DoEvents()
            Dim box = CType(control.Controls.Find("TBox2", True).Single, TextBox)
            ' The box takes the width the form gives, less the button.
            Assert.That(box.Width, [Is].GreaterThan(100))
            box.Text = "PZ-100"
            Assert.That(control.Text, [Is].EqualTo("PZ-100"))
            Dim pressed As Integer = 0
            AddHandler control.TastoPremuto, Sub() pressed += 1
            CType(control.Controls.Find("Btn", True).Single, Button).PerformClick()
            Assert.That(pressed, [Is].EqualTo(1))
        End Using
    End Sub
End Class
