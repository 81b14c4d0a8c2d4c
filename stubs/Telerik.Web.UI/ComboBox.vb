' Stand-in for Telerik's combo box, written for the auditing page: a select element whose posted
' value selects an item and raises SelectedIndexChanged. Items added after the markup's own are
' kept in view state, so a list filled from the database survives postbacks.
Namespace Telerik.Web.UI

    Public Enum RadComboBoxFilter
        None
        Contains
        StartsWith
    End Enum

    Public Class RadComboBoxItem
        Inherits WebControl

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        ''' <summary>
        ''' Stored but never rendered, unlike Telerik's item, which shows the image beside its text.
        ''' </summary>
        Public Property ImageUrl As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadComboBoxItem)

        Friend Version As Integer

        Protected Overrides Sub InsertItem(index As Integer, item As RadComboBoxItem)
            MyBase.InsertItem(index, item)
            Version += 1
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Version += 1
        End Sub

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            For Each item As RadComboBoxItem In Me
                If item.Value = value Then Return item
            Next
            Return Nothing
        End Function
    End Class

    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Private _trackedVersion As Integer = -1

        Public Event SelectedIndexChanged As EventHandler

        Public ReadOnly Property Items As New RadComboBoxItemCollection
        Public Property Skin As String
        Public Property DropDownWidth As Unit
        Public Property MaxHeight As Unit
        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean
        Public Property EmptyMessage As String = ""
        ''' <summary>
        ''' Filter, AllowCustomText, MarkFirstMatch, DropDownWidth, MaxHeight and
        ''' OnClientSelectedIndexChanging are only stored. The control renders a plain select with
        ''' no typing, filtering, custom text, sizing or client handler, unlike Telerik's combo box,
        ''' which uses them all.
        ''' </summary>
        Public Property Filter As RadComboBoxFilter
        Public Property AllowCustomText As Boolean
        Public Property MarkFirstMatch As Boolean
        Public Property NoWrap As Boolean
        Public Property OnClientSelectedIndexChanging As String

        ''' <summary>
        ''' -1 when nothing is chosen; without an EmptyMessage the first item shows as chosen. Kept in
        ''' view state, so a postback's change of selection raises SelectedIndexChanged.
        ''' </summary>
        Public Property SelectedIndex As Integer
            Get
                Dim index As Integer = If(ViewState("SelectedIndex"), -1)
                If index >= Items.Count Then Return -1
                If index < 0 AndAlso EmptyMessage = "" AndAlso Items.Count > 0 Then Return 0
                Return index
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Return If(SelectedIndex < 0, Nothing, Items(SelectedIndex))
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Value)
            End Get
            Set(value As String)
                SelectedIndex = Items.IndexOf(Items.FindItemByValue(value))
            End Set
        End Property

        Protected Overrides Sub TrackViewState()
            MyBase.TrackViewState()
            _trackedVersion = Items.Version
        End Sub

        ''' <summary>The control's own state, and its items when they changed after tracking began.</summary>
        Protected Overrides Function SaveViewState() As Object
            Dim saved As New List(Of String)
            For Each item As RadComboBoxItem In Items
                saved.Add(item.Text)
                saved.Add(item.Value)
            Next
            Return New Pair(MyBase.SaveViewState(), If(Items.Version = _trackedVersion, Nothing, saved.ToArray()))
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = CType(savedState, Pair)
            MyBase.LoadViewState(state.First)
            If state.Second Is Nothing Then Return
            Dim saved As String() = CType(state.Second, String())
            Items.Clear()
            For i As Integer = 0 To saved.Length - 1 Step 2
                Items.Add(New RadComboBoxItem(saved(i), saved(i + 1)))
            Next
            _trackedVersion = -1
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(Me, ""))
            AddAttributesToRender(writer)
            writer.RenderBeginTag(HtmlTextWriterTag.Select)
            If EmptyMessage <> "" Then RenderOption(writer, EmptyMessage, "", False)
            For i As Integer = 0 To Items.Count - 1
                RenderOption(writer, Items(i).Text, Items(i).Value, i = SelectedIndex)
            Next
            writer.RenderEndTag()
        End Sub

        Private Shared Sub RenderOption(writer As HtmlTextWriter, text As String, value As String, selected As Boolean)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, value)
            If selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
            writer.RenderBeginTag(HtmlTextWriterTag.Option)
            writer.WriteEncodedText(text)
            writer.RenderEndTag()
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim before As Integer = SelectedIndex
            SelectedValue = postCollection(postDataKey)
            Return SelectedIndex <> before
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
