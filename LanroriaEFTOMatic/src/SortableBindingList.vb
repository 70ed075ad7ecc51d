' Adds column sorting to data-bound lists. A sort request from a binding client reaches
' ApplySortCore. It sorts the wrapped List(Of T) in place with a PropertyComparer, which reads one
' named property of each item by reflection. It then records the sort state that the Core
' properties report and raises a Reset so bound views redraw.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Reflection
Imports System.Runtime.InteropServices


''' <summary>
''' A BindingList extended with sorting capabilities.
''' </summary>
''' <typeparam name="T">type</typeparam>
<ComVisible(False)> _
Public Class SortableBindingList(Of T)
    Inherits BindingList(Of T)

    ''' <summary>
    ''' Sort state reported back through the Core properties; RemoveSortCore clears only _isSorted,
    ''' so direction and property keep their last values.
    ''' </summary>
    Private _isSorted As Boolean
    Private _sortDirection As ListSortDirection
    Private _sortProperty As PropertyDescriptor

    Protected Overrides ReadOnly Property SupportsSortingCore() As Boolean
        Get
            Return True
        End Get
    End Property
    Protected Overrides ReadOnly Property SortDirectionCore() As System.ComponentModel.ListSortDirection
        Get
            Return _sortDirection
        End Get
    End Property
    Protected Overrides ReadOnly Property SortPropertyCore() As PropertyDescriptor
        Get
            Return _sortProperty
        End Get
    End Property
    Protected Overrides Sub ApplySortCore(prop As PropertyDescriptor, direction As ListSortDirection)
        Dim items As List(Of T) = TryCast(Me.Items, List(Of T))

        If items IsNot Nothing Then
            ' When the current system is bbEltelix_PY_System, a PayeeName request sorts by
            ' PayeeLastName; on other systems ContactName does. The original descriptor is still
            ' recorded as the sort property.
            Dim sPropertyName As String = prop.Name
            If cEFTCommon.meCurrentFESystem = EEltelixSystems.bbEltelix_PY_System Then
                If sPropertyName = "PayeeName" Then sPropertyName = "PayeeLastName"
            Else
                If sPropertyName = "ContactName" Then sPropertyName = "PayeeLastName"
            End If
            Dim sorter As New PropertyComparer(Of T)(sPropertyName, direction)
            items.Sort(sorter)
            _isSorted = True
            _sortDirection = direction
            _sortProperty = prop
        Else
            _isSorted = False
        End If

        ' A Reset with index -1 tells bound controls the whole list changed, and it is raised even
        ' when no sort took place.
        Me.OnListChanged(New ListChangedEventArgs(ListChangedType.Reset, -1))
    End Sub
    Protected Overrides ReadOnly Property IsSortedCore() As Boolean
        Get
            Return _isSorted
        End Get
    End Property
    Protected Overrides Sub RemoveSortCore()
        _isSorted = False
    End Sub

    Public Sub New(list As System.Collections.Generic.ICollection(Of T))
        ' A collection that already is an IList(Of T) is wrapped directly, so sorting reorders the
        ' caller's list too; any other collection is copied into a new List(Of T).
        MyBase.New(If(TryCast(list, IList(Of T)), New List(Of T)(list)))
    End Sub


End Class

''' <summary>
''' Compare class that can compare two objects based on the given property.
''' </summary>
''' <typeparam name="T">type</typeparam>
<ComVisible(False)> _
Public Class PropertyComparer(Of T)
    Implements IComparer(Of T)
    Private _property As PropertyInfo
    Private _sortDirection As ListSortDirection

    Public Sub New(sortProperty As String, sortDirection As ListSortDirection)
        ' The name must match a public property of T; if GetProperty finds none, _property is
        ' Nothing and each Compare call fails.
        _property = GetType(T).GetProperty(sortProperty)
        _sortDirection = sortDirection
    End Sub

    Public Function Compare(x As T, y As T) As Integer Implements IComparer(Of T).Compare
        Dim xValue = _property.GetValue(x, Nothing)
        Dim yValue = _property.GetValue(y, Nothing)

        If _sortDirection = ListSortDirection.Ascending Then
            ' Comparer.Default compares through IComparable and places Nothing before any value.
            ' Descending swaps the operands, so 3 against 5 is negative ascending and positive
            ' descending.
            Return Comparer.[Default].Compare(xValue, yValue)
        Else
            Return Comparer.[Default].Compare(yValue, xValue)
        End If
    End Function

End Class
