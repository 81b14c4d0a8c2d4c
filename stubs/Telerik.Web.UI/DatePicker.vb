' Stand-in for Telerik's date picker, written for the auditing page: a date input whose posted
' value becomes SelectedDate.
Namespace Telerik.Web.UI

    Public Class RadDateInput
        Inherits Control
    End Class

    Public Class RadDatePicker
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Property Skin As String
        Public ReadOnly Property DateInput As New RadDateInput

        Public Property SelectedDate As Nullable(Of DateTime)
            Get
                Return CType(ViewState("SelectedDate"), Nullable(Of DateTime))
            End Get
            Set(value As Nullable(Of DateTime))
                ViewState("SelectedDate") = value
            End Set
        End Property

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "date")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, If(SelectedDate.HasValue, SelectedDate.Value.ToString("yyyy-MM-dd"), ""))
            AddAttributesToRender(writer)
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim parsed As DateTime
            If DateTime.TryParse(postCollection(postDataKey), Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, parsed) Then
                SelectedDate = parsed
            Else
                SelectedDate = Nothing
            End If
            Return False
        End Function

        ''' <summary>
        ''' Empty, and LoadPostData reports no change, so no event follows a new date. Telerik's
        ''' picker, unlike this one, raises SelectedDateChanged.
        ''' </summary>
        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub
    End Class

End Namespace
