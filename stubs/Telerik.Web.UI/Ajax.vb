' Stand-in for Telerik's AJAX controls, written for the auditing page: plain full postbacks take
' the place of AJAX, so the managers keep their settings and render nothing of their own.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

    Public Class AjaxClientEvents
        Public Property OnRequestStart As String
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits System.Collections.ObjectModel.Collection(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxSettingsCollection
        Inherits System.Collections.ObjectModel.Collection(Of AjaxSetting)
    End Class

    Public Class RadAjaxManager
        Inherits WebControl

        Public ReadOnly Property ClientEvents As New AjaxClientEvents
        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

    ''' <summary>Renders its children inside a div, as the panel does when a request is not AJAX.</summary>
    Public Class RadAjaxPanel
        Inherits Panel
    End Class

    Public Class RadAjaxLoadingPanel
        Inherits WebControl

        Public Property Skin As String
        Public Property EnableSkinTransparency As Boolean
        Public Property BackgroundTransparency As Integer

        ''' <summary>Stays hidden: with full postbacks there is no AJAX request to show it for.</summary>
        Protected Overrides Sub Render(writer As HtmlTextWriter)
            Style("display") = "none"
            MyBase.Render(writer)
        End Sub
    End Class

    ''' <summary>A plain control: the page renders its code through SetRenderMethodDelegate.</summary>
    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace

Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, name As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, name)
        End Function
    End Class

End Namespace
