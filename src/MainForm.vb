''' <summary>
''' Builds the form's button panel when the form loads, by reflecting over the non-public static
''' properties of the resources class. Each property of type Bitmap gets a 90 by 70 button with its
''' image above the text. The button's name and caption are both the property name, which is how
''' callers can find a button by its caption.
''' </summary>
Public Class MainForm

    'One labelled button for each remote-button image, read through its My.Resources property.
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        For Each p In GetType(My.Resources.Resources).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
            If p.PropertyType Is GetType(Bitmap) Then
                ButtonPanel.Controls.Add(New Button With {.Name = p.Name, .Text = p.Name, .Image = p.GetValue(Nothing, Nothing), _
                    .TextImageRelation = TextImageRelation.ImageAboveText, .Size = New Size(90, 70)})
            End If
        Next
    End Sub
End Class
