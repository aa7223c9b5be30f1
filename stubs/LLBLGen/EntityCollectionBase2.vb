' Stand-in for LLBLGen Pro's ORM support classes: entity collections that Windows Forms data binding works with.
Namespace SD.LLBLGen.Pro.ORMSupportClasses
    ' What the adapter fills and saves.
    Public Interface IEntityCollection2
        Inherits IList
        Property EntityFactoryToUse As IEntityFactory2
    End Interface

    ' BindingList gives IList(Of T), IList and IBindingList with ListChanged (also ItemChanged from the
    ' entities' PropertyChanged); this adds capacity and sorting.
    Public Class CollectionCore(Of T)
        Inherits BindingList(Of T)

        Private _sortProperty As PropertyDescriptor
        Private _sortDirection As ListSortDirection
        Private _isSorted As Boolean

        Public Property Capacity As Integer
            Get
                Return DirectCast(Items, List(Of T)).Capacity
            End Get
            Set(value As Integer)
                DirectCast(Items, List(Of T)).Capacity = value
            End Set
        End Property

        Protected Overrides ReadOnly Property SupportsSortingCore As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides ReadOnly Property IsSortedCore As Boolean
            Get
                Return _isSorted
            End Get
        End Property

        Protected Overrides ReadOnly Property SortPropertyCore As PropertyDescriptor
            Get
                Return _sortProperty
            End Get
        End Property

        Protected Overrides ReadOnly Property SortDirectionCore As ListSortDirection
            Get
                Return _sortDirection
            End Get
        End Property

        Protected Overrides Sub ApplySortCore(prop As PropertyDescriptor, direction As ListSortDirection)
            Dim sorted = If(direction = ListSortDirection.Ascending,
                            Items.OrderBy(Function(item) prop.GetValue(item)),
                            Items.OrderByDescending(Function(item) prop.GetValue(item))).ToList()
            For i = 0 To sorted.Count - 1
                Items(i) = sorted(i)
            Next
            _sortProperty = prop
            _sortDirection = direction
            _isSorted = True
            OnListChanged(New ListChangedEventArgs(ListChangedType.Reset, -1))
        End Sub

        Protected Overrides Sub RemoveSortCore()
            _sortProperty = Nothing
            _isSorted = False
        End Sub
    End Class

    Public Class EntityCollectionBase2(Of TEntity As EntityBase2)
        Inherits CollectionCore(Of TEntity)
        Implements IEntityCollection2, ITypedList

        Public Sub New()
            AllowNew = True
        End Sub

        Public Sub New(factory As IEntityFactory2)
            Me.New()
            EntityFactoryToUse = factory
        End Sub

        Public Property EntityFactoryToUse As IEntityFactory2 Implements IEntityCollection2.EntityFactoryToUse
        ''' <summary>
        ''' ActiveContext and ConcurrencyPredicateFactoryToUse are only stored here, whereas LLBLGen
        ''' uses a context to keep one instance per entity and the predicate factory on saves and
        ''' deletes.
        ''' </summary>
        Public Property ActiveContext As Context
        Public Property ConcurrencyPredicateFactoryToUse As Object
        Public Property DoNotPerformAddIfPresent As Boolean
        Public Property IsReadOnly As Boolean
        ''' <summary>
        ''' This is only stored: removing an entity does not add it to this tracker, whereas LLBLGen
        ''' collects removed entities there so they can be deleted later.
        ''' </summary>
        Public Property RemovedEntitiesTracker As IEntityCollection2

        Protected Overrides Sub InsertItem(index As Integer, item As TEntity)
            If DoNotPerformAddIfPresent AndAlso Contains(item) Then Return
            MyBase.InsertItem(index, item)
        End Sub

        Protected Overrides Function AddNewCore() As Object
            If EntityFactoryToUse Is Nothing Then Return MyBase.AddNewCore()
            Dim entity = EntityFactoryToUse.Create()
            Add(DirectCast(entity, TEntity))
            Return entity
        End Function

        ' The columns are the properties of the entities the factory makes, else of TEntity.
        Public Function GetItemProperties(listAccessors As PropertyDescriptor()) As PropertyDescriptorCollection Implements ITypedList.GetItemProperties
            Return TypeDescriptor.GetProperties(If(EntityFactoryToUse Is Nothing, GetType(TEntity), EntityFactoryToUse.Create().GetType()))
        End Function

        Public Function GetListName(listAccessors As PropertyDescriptor()) As String Implements ITypedList.GetListName
            Return ""
        End Function
    End Class
End Namespace
