' STAND-IN for Telerik's RadComboBox (see Core.vb): a drop-down rendered as a <select>.
Imports System.Collections.Generic
Imports System.Collections.Specialized

Namespace Telerik.Web.UI

    Public Enum RadComboBoxSort
        None
        Ascending
        Descending
    End Enum

    Public Class RadComboBoxItem
        Inherits Control

        Public Sub New()
        End Sub

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ToolTip As String
        ''' <summary>
        ''' ImageUrl is never rendered here, unlike the real control, which shows the image beside
        ''' the item text.
        ''' </summary>
        Public Property ImageUrl As String
    End Class

    Public Class RadComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadComboBoxItem)

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            For Each item As RadComboBoxItem In Me
                If item.Value = value Then Return item
            Next
            Return Nothing
        End Function
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(text As String, value As String)
            Me.Text = text
            Me.Value = value
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property Value As String
    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>
    ''' The selection is kept in view state and taken from the posted value. Items added in code (the
    ''' markup gave none) are kept in view state too, so that they survive a postback.
    ''' </summary>
    Public Class RadComboBox
        Inherits RadDataBoundControl
        Implements IPostBackDataHandler

        Private _items As RadComboBoxItemCollection
        Private _markupItemCount As Integer = -1

        Public ReadOnly Property Items As RadComboBoxItemCollection
            Get
                If _items Is Nothing Then _items = New RadComboBoxItemCollection()
                Return _items
            End Get
        End Property

        Public Property AutoPostBack As Boolean
        Public Property CausesValidation As Boolean = True
        Public Property ValidationGroup As String = ""
        Public Property MaxHeight As Unit
        ''' <summary>
        ''' MaxHeight, DropDownWidth and DropDownCssClass are ignored by this stub, which renders a
        ''' plain select, while in the real control they size and style the drop-down list.
        ''' </summary>
        Public Property DropDownWidth As Unit
        Public Property DropDownCssClass As String
        Public Property Sort As RadComboBoxSort

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        ''' <summary>-1 before anything is chosen, when the first item shows as in the browser.</summary>
        Public Property SelectedIndex As Integer
            Get
                Dim stored As Object = ViewState("SelectedIndex")
                Dim index As Integer = If(stored Is Nothing, -1, CInt(stored))
                If index < 0 AndAlso Items.Count > 0 Then Return 0
                Return If(index < Items.Count, index, -1)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public ReadOnly Property SelectedItem As RadComboBoxItem
            Get
                Dim index As Integer = SelectedIndex
                Return If(index >= 0, Items(index), Nothing)
            End Get
        End Property

        Public Property SelectedValue As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Value)
            End Get
            Set(value As String)
                Dim item As RadComboBoxItem = Items.FindItemByValue(value)
                If item IsNot Nothing Then SelectedIndex = Items.IndexOf(item)
            End Set
        End Property

        Public ReadOnly Property Text As String
            Get
                Return If(SelectedItem Is Nothing, "", SelectedItem.Text)
            End Get
        End Property

        Protected Overrides Sub TrackViewState()
            _markupItemCount = Items.Count
            MyBase.TrackViewState()
        End Sub

        Protected Overrides Function SaveViewState() As Object
            If _markupItemCount = 0 Then
                Dim pairs As New List(Of String)
                For Each item As RadComboBoxItem In Items
                    ' Only Text and Value are stored, so the ToolTip and ImageUrl of items added
                    ' in code are lost across a postback, whereas the real control keeps them in
                    ' its item state.
                    pairs.Add(item.Text)
                    pairs.Add(item.Value)
                Next
                ViewState("Items") = pairs.ToArray()
            End If
            Return MyBase.SaveViewState()
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            MyBase.LoadViewState(savedState)
            Dim pairs As String() = TryCast(ViewState("Items"), String())
            If pairs IsNot Nothing Then
                Items.Clear()
                For i As Integer = 0 To pairs.Length - 2 Step 2
                    Items.Add(New RadComboBoxItem(pairs(i), pairs(i + 1)))
                Next
            End If
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack AndAlso Page IsNot Nothing Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(
                    New PostBackOptions(Me, "", Nothing, False, True, False, True, CausesValidation, ValidationGroup)))
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim ordered As New List(Of RadComboBoxItem)(Items)
            If Sort <> RadComboBoxSort.None Then
                ordered.Sort(Function(a, b) String.Compare(a.Text, b.Text, StringComparison.CurrentCulture))
                If Sort = RadComboBoxSort.Descending Then ordered.Reverse()
            End If
            Dim selected As RadComboBoxItem = SelectedItem
            For Each item As RadComboBoxItem In ordered
                writer.AddAttribute(HtmlTextWriterAttribute.Value, item.Value)
                If item Is selected Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                If Not String.IsNullOrEmpty(item.ToolTip) Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(item.Text)
                writer.RenderEndTag()
            Next
        End Sub

        Public Function LoadPostData(postDataKey As String, postCollection As NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim item As RadComboBoxItem = Items.FindItemByValue(postCollection(postDataKey))
            If item Is Nothing OrElse item Is SelectedItem Then Return False
            SelectedIndex = Items.IndexOf(item)
            Return True
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate(ValidationGroup)
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(Text, SelectedValue))
        End Sub
    End Class

End Namespace
