' Extends DataSet with a handler delegate and an EventArgs class for each of eighteen typed row
' kinds, so a row-change notification can carry a strongly typed row instead of a plain DataRow.
' Each delegate's second parameter is its matching event class, which pairs one row with the
' DataRowAction describing what happened to that row. An event object is filled once by its
' constructor and afterwards only read back through its Row and Action properties, so whoever
' raises a notification must build it with both values already known. Handlers receive the sender
' as Object and must cast it themselves.
Partial Public Class dt_easysell
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Handler shape for Company_Info row changes; the sender arrives untyped as Object, while the
    ''' typed row and its action arrive in e.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Company_InfoRowChangeEventHandler(ByVal sender As Object, ByVal e As Company_InfoRowChangeEvent)

    ''' <summary>
    ''' Purchase_details handlers receive a Purchase_detailsRowChangeEvent, so reading e.Row yields
    ''' a Purchase_detailsRow without any cast.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Purchase_detailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_detailsRowChangeEvent)

    ''' <summary>
    ''' Signature for Purchase_info change handlers; it returns nothing, so a handler cannot veto or
    ''' alter the change through a result.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Purchase_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_infoRowChangeEvent)

    ''' <summary>
    ''' Sales_details handlers take the matching event class; a method whose second parameter is
    ''' DataRowChangeEventArgs will not bind to this delegate, because that type is not a base of
    ''' Sales_detailsRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Sales_detailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_detailsRowChangeEvent)

    ''' <summary>
    ''' Sales_info handler delegate; any method taking (Object, Sales_infoRowChangeEvent) and
    ''' returning nothing can be bound to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Sales_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As Sales_infoRowChangeEvent)

    ''' <summary>
    ''' Stock_details change handlers; the e parameter exposes the affected Stock_detailsRow and
    ''' what happened to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Stock_detailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Stock_detailsRowChangeEvent)

    ''' <summary>
    ''' Handler type for Unit_info rows, following the same (sender, e) pattern as standard .NET
    ''' event handlers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub Unit_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As Unit_infoRowChangeEvent)

    ''' <summary>
    ''' additional_info handlers; e.Action tells whether the additional_infoRow was added, changed,
    ''' deleted, committed or rolled back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub additional_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As additional_infoRowChangeEvent)

    ''' <summary>
    ''' credit_return change handlers; several handlers can be combined into one multicast instance,
    ''' and they run in the order they were attached.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub credit_returnRowChangeEventHandler(ByVal sender As Object, ByVal e As credit_returnRowChangeEvent)

    ''' <summary>
    ''' customer_info handler signature; because the delegate is public and nested in dt_easysell,
    ''' outside code names it as dt_easysell.customer_infoRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub customer_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_infoRowChangeEvent)

    ''' <summary>
    ''' customer_ledger handlers get the ledger row typed as customer_ledgerRow through e.Row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub customer_ledgerRowChangeEventHandler(ByVal sender As Object, ByVal e As customer_ledgerRowChangeEvent)

    ''' <summary>
    ''' item_info change handler; pairs with the item_infoRowChangeEvent class declared below.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub item_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As item_infoRowChangeEvent)

    ''' <summary>
    ''' outgoingExpenses handler delegate; its event argument wraps an outgoingExpensesRow together
    ''' with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub outgoingExpensesRowChangeEventHandler(ByVal sender As Object, ByVal e As outgoingExpensesRowChangeEvent)

    ''' <summary>
    ''' purchase_csv change handlers; the e type is purchase_csvRowChangeEvent, not a general
    ''' DataRow event class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub purchase_csvRowChangeEventHandler(ByVal sender As Object, ByVal e As purchase_csvRowChangeEvent)

    ''' <summary>
    ''' register row handlers; sender is untyped, so a handler that needs the source object must
    ''' cast sender.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub registerRowChangeEventHandler(ByVal sender As Object, ByVal e As registerRowChangeEvent)

    ''' <summary>
    ''' report_table handlers; if one handler in a multicast list throws, the handlers after it in
    ''' the invocation list do not run.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub report_tableRowChangeEventHandler(ByVal sender As Object, ByVal e As report_tableRowChangeEvent)

    ''' <summary>
    ''' supplier_info change handler type, taking supplier_infoRowChangeEvent as its argument.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub supplier_infoRowChangeEventHandler(ByVal sender As Object, ByVal e As supplier_infoRowChangeEvent)

    ''' <summary>
    ''' supplier_ledger handler; the ledger row arrives already typed, so handlers need not cast
    ''' e.Row before using its typed members.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Delegate Sub supplier_ledgerRowChangeEventHandler(ByVal sender As Object, ByVal e As supplier_ledgerRowChangeEvent)

    ''' <summary>
    ''' Carries one item_info row and the action applied to it; inheriting EventArgs lets it fit the
    ''' (sender, e) handler pattern above.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class item_infoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Row the notification is about; set only by the constructor, so it stays fixed for the
        ''' object's lifetime.
        ''' </summary>
        Private eventRow As item_infoRow

        ''' <summary>
        ''' What happened to eventRow, for example DataRowAction.Add for an insert or
        ''' DataRowAction.Delete for a removal.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores both arguments unchanged with no null check, so passing Nothing for row yields an
        ''' event whose Row is Nothing. DebuggerNonUserCode makes the debugger step over this body
        ''' when Just My Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As item_infoRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor before either field is filled.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As item_infoRow
            Get
                ' Read-only access: handlers can inspect the row but cannot swap it for a
                ' different one.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' DataRowAction is an enum, so this returns a value and handlers cannot change the
                ' action recorded in the object.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for customer_info changes: one customer_infoRow plus one DataRowAction, both
    ''' fixed at construction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class customer_infoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Held privately and exposed only through Row, which has no setter.
        ''' </summary>
        Private eventRow As customer_infoRow

        ''' <summary>
        ''' Recorded action; an edit to an existing customer_info row, for example, would be built
        ''' with DataRowAction.Change.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Takes the row first and the action second; swapping them fails to compile because the
        ''' parameter types differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As customer_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As customer_infoRow
            Get
                ' Returns whatever row the constructor stored, on every call.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a registerRow change with the same two-field layout as the other event classes here;
    ''' only the row type differs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class registerRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The registerRow passed at construction, or Nothing if the caller passed Nothing.
        ''' </summary>
        Private eventRow As registerRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' This is the only constructor, so both fields are assigned before any handler can see the
        ''' object.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As registerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            ' The order of these two assignments does not matter, since neither value depends on
            ' the other.
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As registerRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Value the constructor received; nothing in this class changes it afterwards.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Notification payload for a Sales_info row; handlers receive it through
    ''' Sales_infoRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Sales_infoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Sales_infoRow

        ''' <summary>
        ''' For a row being deleted this would hold DataRowAction.Delete, letting handlers branch on
        ''' the action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Plain capture of the inputs; it checks neither the row nor whether action is a defined
        ''' DataRowAction value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Sales_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Sales_infoRow
            Get
                ' Typed as Sales_infoRow, so callers reach that type's members without casting.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' EventArgs for Sales_details rows; a handler for a Sales_details change reads both the row
    ''' and the action from here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Sales_detailsRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Private and written only in New, so code outside the class cannot change it.
        ''' </summary>
        Private eventRow As Sales_detailsRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Example: New(r, DataRowAction.Commit) produces an object whose Row is r and whose Action
        ''' is Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Sales_detailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Sales_detailsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns eventAction, for example DataRowAction.Rollback when pending changes to
                ' the row were undone.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a Purchase_detailsRow with its DataRowAction for Purchase_detailsRowChangeEventHandler
    ''' subscribers.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Purchase_detailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Purchase_detailsRow

        ''' <summary>
        ''' Kept alongside eventRow so a handler can tell an insert from an update without comparing
        ''' row versions.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' There is no parameterless constructor, so an instance cannot be created without
        ''' supplying a row and an action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Purchase_detailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Purchase_detailsRow
            Get
                ' Exposes the row captured at construction; no member can replace it later.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for Purchase_info rows, shaped like the Purchase_details class but holding a
    ''' Purchase_infoRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Purchase_infoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Purchase_infoRow

        ''' <summary>
        ''' One of the DataRowAction enum values, stored exactly as given.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Purchase_infoRow, ByVal action As Global.System.Data.DataRowAction)
            ' The base EventArgs setup runs first, then the two captures follow.
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Purchase_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Lets a handler skip work, for instance ignoring DataRowAction.Nothing, which
                ' marks a row that has not changed.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Payload for supplier_info changes; handlers of type supplier_infoRowChangeEventHandler
    ''' receive it as e.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class supplier_infoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The supplier_infoRow affected by the change.
        ''' </summary>
        Private eventRow As supplier_infoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Accepts any supplier_infoRow and any DataRowAction; each instance describes exactly one
        ''' row change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As supplier_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As supplier_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Read-only property; Action has no setter anywhere in the class.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for supplier_ledger changes, one instance per changed ledger row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class supplier_ledgerRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As supplier_ledgerRow

        ''' <summary>
        ''' Action recorded for the ledger row, for example DataRowAction.Add when a new entry is
        ''' inserted.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Captures the row and the action; once this returns, the object holds no further state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As supplier_ledgerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As supplier_ledgerRow
            Get
                ' Typed accessor; returning supplier_ledgerRow spares handlers a cast.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds a customer_ledgerRow and its action for customer_ledgerRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class customer_ledgerRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Assigned once in New; no other member writes it.
        ''' </summary>
        Private eventRow As customer_ledgerRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Marked DebuggerNonUserCode, so stepping into event creation skips this body when Just My
        ''' Code is on.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As customer_ledgerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As customer_ledgerRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action given to New, unchanged.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Change notification data for Stock_details rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Stock_detailsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Stock_detailsRow

        ''' <summary>
        ''' DataRowAction for the stock row; values such as ChangeOriginal or
        ''' ChangeCurrentAndOriginal pass through like any other.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Example: New(stockRow, DataRowAction.Change) gives Row = stockRow and Action = Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Stock_detailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Stock_detailsRow
            Get
                ' Returns the Stock_detailsRow given to the constructor.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' EventArgs subtype for additional_info rows; like the other event classes here, it adds
    ''' nothing beyond the two accessors.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class additional_infoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' Captured additional_infoRow; it may be Nothing, since the constructor accepts any value.
        ''' </summary>
        Private eventRow As additional_infoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The constructor is public, so any code, not only dt_easysell, can build these arguments.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As additional_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As additional_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The action value captured in New.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Wraps a Company_InfoRow change for Company_InfoRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Company_InfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As Company_InfoRow

        ''' <summary>
        ''' How the Company_Info row changed, read back through Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Sets both fields; no other path initializes them, so Row and Action are never read
        ''' before assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Company_InfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Company_InfoRow
            Get
                ' The row captured at construction.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for Unit_info rows, matching Unit_infoRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class Unit_infoRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The Unit_infoRow that the event reports on.
        ''' </summary>
        Private eventRow As Unit_infoRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Stores the row and the action without inspecting either.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As Unit_infoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As Unit_infoRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' For example DataRowAction.Delete when the unit row was removed.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Pairs a credit_returnRow with its DataRowAction for credit_returnRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class credit_returnRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As credit_returnRow

        ''' <summary>
        ''' Action taken on the credit_return row, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' The only way to set the row and action; the instance stays unchanged afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As credit_returnRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As credit_returnRow
            Get
                ' Typed row accessor for credit_return handlers.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event arguments for report_table rows.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class report_tableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As report_tableRow

        ''' <summary>
        ''' The stored DataRowAction, returned as-is by Action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Example: after New(reportRow, DataRowAction.Add), e.Row is reportRow and e.Action is
        ''' Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As report_tableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As report_tableRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Holds a purchase_csvRow and the action taken on it for purchase_csvRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class purchase_csvRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As purchase_csvRow

        ''' <summary>
        ''' Action value for the purchase_csv row.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Copies the arguments into the private fields without validating them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As purchase_csvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As purchase_csvRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Handlers can switch on this value to react only to, say, DataRowAction.Add.
                Return Me.eventAction
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Event data for outgoingExpenses rows, the last of the eighteen row-change argument classes
    ''' here.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
    Public Class outgoingExpensesRowChangeEvent
        Inherits Global.System.EventArgs

        ''' <summary>
        ''' The outgoingExpensesRow reported by the event.
        ''' </summary>
        Private eventRow As outgoingExpensesRow

        Private eventAction As Global.System.Data.DataRowAction

        ''' <summary>
        ''' Example: New(expenseRow, DataRowAction.Delete) records the removal of expenseRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public Sub New(ByVal row As outgoingExpensesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Row() As outgoingExpensesRow
            Get
                ' Returns the row given to New, which is Nothing if Nothing was passed.
                Return Me.eventRow
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' There is no setter, so the reported action is fixed for this object's lifetime.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
