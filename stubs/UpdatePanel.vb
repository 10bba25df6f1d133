' Host stand-in: Mono's System.Web.UI.UpdatePanel does not implement IAttributeAccessor, which
' ASP.NET 4's does and through which the compiled page sets its panels' attributes (Mono aborts
' the whole server on that cast). The page's builders live in namespace ASP and so create this
' panel, which keeps those attributes and renders them on the panel's element.
Namespace ASP
Public Class UpdatePanel
    Inherits System.Web.UI.UpdatePanel
    Implements IAttributeAccessor

    Private ReadOnly attributeValues As New System.Collections.Specialized.NameValueCollection()

    Public Function GetAttribute(key As String) As String Implements IAttributeAccessor.GetAttribute
        Return attributeValues(key)
    End Function

    Public Sub SetAttribute(key As String, value As String) Implements IAttributeAccessor.SetAttribute
        attributeValues(key) = value
    End Sub

    Protected Overrides Sub Render(writer As HtmlTextWriter)
        For Each key As String In attributeValues
            writer.AddAttribute(key, attributeValues(key))
        Next
        MyBase.Render(writer)
    End Sub
End Class
End Namespace
