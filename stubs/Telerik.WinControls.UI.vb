' Stand-in for Telerik UI for WinForms (Telerik.WinControls.UI): the drop-down lists that the report
' screens build, on top of the WinForms ComboBox and CheckedListBox, with only the members src/ calls.
Imports System.ComponentModel
Imports System.Reflection

Namespace Telerik.WinControls.UI

    ''' <summary>How the auto-complete matches the typed text against the items.</summary>
    Public Enum SuggestMode
        StartsWith
        Contains
    End Enum

    ''' <summary>Which edges of the drop-down the user may drag to resize it.</summary>
    Public Enum SizingMode
        None
        RightBottom
        UpDown
        UpDownAndRightBottom
    End Enum

    ''' <summary>An item of a drop-down list: its text, its value and the object it was bound from.</summary>
    Public Class RadListDataItem

        Public Property Text As String
        Public Property Value As Object
        Public Property DataBoundItem As Object

        Public Overrides Function ToString() As String
            Return Text
        End Function

    End Class

    ''' <summary>An item of a checked drop-down list; Checked is the box of the item in its list.</summary>
    Public Class RadCheckedListDataItem
        Inherits RadListDataItem

        Friend Owner As RadCheckedDropDownList
        Friend _Checked As Boolean

        Public Property Checked As Boolean
            Get
                Return _Checked
            End Get
            Set(value As Boolean)
                Dim i = If(Owner Is Nothing, -1, Owner.Items.IndexOf(Me))
                If i >= 0 Then Owner.SetItemChecked(i, value) Else _Checked = value
            End Set
        End Property

    End Class

    ''' <summary>Suggests items while the user types, by the start of their text or by any part of it.</summary>
    Public Class AutoCompleteSuggestHelper

        Public ReadOnly Property Owner As RadDropDownListElement
        Public Property SuggestMode As SuggestMode = SuggestMode.StartsWith

        Public Sub New(owner As RadDropDownListElement)
            Me.Owner = owner
        End Sub

    End Class

    ''' <summary>The inner element of a drop-down list: its suggest helper and selection mode.</summary>
    Public Class RadDropDownListElement

        Public ReadOnly Property Owner As Control
        Public Property SelectionMode As SelectionMode = SelectionMode.One
        Public Property AutoCompleteSuggest As AutoCompleteSuggestHelper

        Public Sub New(owner As Control)
            Me.Owner = owner
            AutoCompleteSuggest = New AutoCompleteSuggestHelper(Me)
        End Sub

    End Class

    ''' <summary>The inner element of a checked drop-down list, with its "check all" item.</summary>
    Public Class RadCheckedDropDownListElement
        Inherits RadDropDownListElement

        Public ReadOnly Property CheckAllItem As RadCheckedListDataItem

        Public Sub New(owner As RadCheckedDropDownList)
            MyBase.New(owner)
            CheckAllItem = New RadCheckedListDataItem With {.Text = "Todos", .Owner = owner}
        End Sub

    End Class

    ''' <summary>A drop-down list whose items are built from its DataSource; the selected item keeps its bound object.</summary>
    Public Class RadDropDownList
        Inherits ComboBox

        Private _DataSource As Object
        Private _DisplayMember As String = ""
        Private _ValueMember As String = ""

        Public ReadOnly Property DropDownListElement As RadDropDownListElement
        Public Property DropDownSizingMode As SizingMode

        Public Sub New()
            DropDownListElement = New RadDropDownListElement(Me)
        End Sub

        Public Shadows Property DataSource As Object
            Get
                Return _DataSource
            End Get
            Set(value As Object)
                _DataSource = value
                Enlazar()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return _DisplayMember
            End Get
            Set(value As String)
                _DisplayMember = value
                If _DataSource IsNot Nothing Then Enlazar()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return _ValueMember
            End Get
            Set(value As String)
                _ValueMember = value
                If _DataSource IsNot Nothing Then Enlazar()
            End Set
        End Property

        Public Shadows ReadOnly Property SelectedItem As RadListDataItem
            Get
                Dim o = MyBase.SelectedItem
                If o Is Nothing OrElse TypeOf o Is RadListDataItem Then Return o
                Return New RadListDataItem With {.Text = o.ToString(), .Value = o, .DataBoundItem = o}
            End Get
        End Property

        Public Shadows Property SelectedValue As Object
            Get
                Dim i = SelectedItem
                Return If(i Is Nothing, Nothing, i.Value)
            End Get
            Set(value As Object)
                SelectedIndex = -1
                For n = 0 To Items.Count - 1
                    If Object.Equals(TryCast(Items(n), RadListDataItem)?.Value, value) Then SelectedIndex = n : Exit For
                Next
            End Set
        End Property

        Private Sub Enlazar()
            BeginUpdate()
            Items.Clear()
            Dim lista = Elementos(_DataSource)
            If lista IsNot Nothing Then
                For Each o In lista
                    Items.Add(Crear(Of RadListDataItem)(o, _DisplayMember, _ValueMember))
                Next
            End If
            EndUpdate()
            If Items.Count > 0 Then SelectedIndex = 0
        End Sub

    End Class

    ''' <summary>
    ''' A list of check boxes built from its DataSource, with an optional first item that checks or
    ''' clears all the others. CheckedItems gives the checked items with their bound objects.
    ''' </summary>
    Public Class RadCheckedDropDownList
        Inherits CheckedListBox

        Private _DataSource As Object
        Private _DisplayMember As String = ""
        Private _ValueMember As String = ""
        Private _ShowCheckAllItems As Boolean

        Public ReadOnly Property CheckedDropDownListElement As RadCheckedDropDownListElement
        Public Property DropDownSizingMode As SizingMode
        Public Property AutoCompleteMode As AutoCompleteMode

        ''' <summary>Raised after an item is checked or cleared.</summary>
        Public Event ItemCheckedChanged As EventHandler

        Public Sub New()
            CheckedDropDownListElement = New RadCheckedDropDownListElement(Me)
            CheckOnClick = True
        End Sub

        Public ReadOnly Property DropDownListElement As RadCheckedDropDownListElement
            Get
                Return CheckedDropDownListElement
            End Get
        End Property

        Public Shadows Property DataSource As Object
            Get
                Return _DataSource
            End Get
            Set(value As Object)
                _DataSource = value
                Enlazar()
            End Set
        End Property

        Public Shadows Property DisplayMember As String
            Get
                Return _DisplayMember
            End Get
            Set(value As String)
                _DisplayMember = value
                If _DataSource IsNot Nothing Then Enlazar()
            End Set
        End Property

        Public Shadows Property ValueMember As String
            Get
                Return _ValueMember
            End Get
            Set(value As String)
                _ValueMember = value
                If _DataSource IsNot Nothing Then Enlazar()
            End Set
        End Property

        Public Property ShowCheckAllItems As Boolean
            Get
                Return _ShowCheckAllItems
            End Get
            Set(value As Boolean)
                _ShowCheckAllItems = value
                Enlazar()
            End Set
        End Property

        Public Shadows ReadOnly Property CheckedItems As List(Of RadCheckedListDataItem)
            Get
                Return Items.OfType(Of RadCheckedListDataItem)().Where(Function(i) i.Checked AndAlso i IsNot CheckedDropDownListElement.CheckAllItem).ToList()
            End Get
        End Property

        Private Sub Enlazar()
            BeginUpdate()
            Items.Clear()
            Dim todos = CheckedDropDownListElement.CheckAllItem
            todos._Checked = False
            If _ShowCheckAllItems Then Items.Add(todos)
            Dim lista = Elementos(_DataSource)
            If lista IsNot Nothing Then
                For Each o In lista
                    Dim item = Crear(Of RadCheckedListDataItem)(o, _DisplayMember, _ValueMember)
                    item.Owner = Me
                    Items.Add(item)
                Next
            End If
            EndUpdate()
        End Sub

        Protected Overrides Sub OnItemCheck(e As ItemCheckEventArgs)
            MyBase.OnItemCheck(e)
            Dim item = TryCast(Items(e.Index), RadCheckedListDataItem)
            If item Is Nothing Then Return
            item._Checked = (e.NewValue = CheckState.Checked)
            If item Is CheckedDropDownListElement.CheckAllItem Then
                For n = 0 To Items.Count - 1
                    If n <> e.Index Then SetItemChecked(n, item._Checked)
                Next
            End If
            RaiseEvent ItemCheckedChanged(Me, EventArgs.Empty)
        End Sub

    End Class

    ''' <summary>Reads the members named by DisplayMember and ValueMember from the bound objects.</summary>
    Friend Module Enlace

        Function Elementos(fuente As Object) As IEnumerable
            If TypeOf fuente Is IListSource Then Return DirectCast(fuente, IListSource).GetList()
            If TypeOf fuente Is String Then Return Nothing
            Return TryCast(fuente, IEnumerable)
        End Function

        Function Leer(o As Object, miembro As String) As Object
            If o Is Nothing OrElse String.IsNullOrEmpty(miembro) Then Return o
            Dim p = TypeDescriptor.GetProperties(o).Find(miembro, True)
            If p IsNot Nothing Then Return p.GetValue(o)
            Dim f = o.GetType().GetField(miembro, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
            Return If(f Is Nothing, o, f.GetValue(o))
        End Function

        Function Crear(Of T As {RadListDataItem, New})(o As Object, display As String, valor As String) As T
            Return New T With {.DataBoundItem = o, .Text = Convert.ToString(Leer(o, display)), .Value = Leer(o, valor)}
        End Function

    End Module

End Namespace
