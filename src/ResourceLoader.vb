''' <summary>
''' Applies a form's own .resx resources to it, as the last step of its InitializeComponent.
''' </summary>
Public Class ResourceLoader
    Public Shared Sub LoadResources(ByVal form As Form)
        Dim resources As New System.ComponentModel.ComponentResourceManager(form.GetType())
        resources.ApplyResources(form, "$this")
    End Sub
End Class
