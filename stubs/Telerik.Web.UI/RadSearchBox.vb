' Stand-in for Telerik's RadSearchBox: a text input with EmptyMessage as its placeholder and ToolTip
' as its title, and its client object (ClientObjects.vb).
Public Class RadSearchBox
    Inherits RadDataBoundControl

    Public Property Filter As SearchBoxFilter
    Public Property EnableAutoComplete As Boolean
    Public Property OnClientSearch As String
    Public Property EmptyMessage As String

    Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
        Get
            Return HtmlTextWriterTag.Input
        End Get
    End Property

    Protected Overrides Sub OnPreRender(e As EventArgs)
        MyBase.OnPreRender(e)
        ClientObjects.Register(Me, ClientObjects.Handler("onClientSearch", OnClientSearch))
    End Sub

    Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
        MyBase.AddAttributesToRender(writer)
        writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
        writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
        writer.AddAttribute("placeholder", EmptyMessage)
    End Sub
End Class
