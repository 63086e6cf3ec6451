Namespace ldr

    ''' <summary>
    ''' Applies a form's own .resx resources to it, as the last step of its InitializeComponent.
    ''' </summary>
    Public Class a
        Public Shared Sub load_resources(ByVal form As Form)
            Dim resources As New System.ComponentModel.ComponentResourceManager(form.GetType())
            resources.ApplyResources(form, "$this")
        End Sub
    End Class
End Namespace
