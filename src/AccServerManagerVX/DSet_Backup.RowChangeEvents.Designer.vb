Namespace AccServerManagerVX

Partial Public Class DSet_Backup

    Public Delegate Sub DataCarsRowChangeEventHandler(ByVal sender As Object, ByVal e As DataCarsRowChangeEvent)
    Public Delegate Sub DataCatRowChangeEventHandler(ByVal sender As Object, ByVal e As DataCatRowChangeEvent)
    Public Delegate Sub DataCupsRowChangeEventHandler(ByVal sender As Object, ByVal e As DataCupsRowChangeEvent)
    Public Delegate Sub ACCFahrerRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCFahrerRowChangeEvent)
    Public Delegate Sub ACCEntrylistRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCEntrylistRowChangeEvent)
    Public Delegate Sub ACCTeamRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCTeamRowChangeEvent)
    Public Delegate Sub ACCTeamFahrerRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCTeamFahrerRowChangeEvent)
    Public Delegate Sub DataNationRowChangeEventHandler(ByVal sender As Object, ByVal e As DataNationRowChangeEvent)
    Public Delegate Sub ACCETeamRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCETeamRowChangeEvent)
    Public Delegate Sub ACCBopListenRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCBopListenRowChangeEvent)
    Public Delegate Sub ACCBopLawsRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCBopLawsRowChangeEvent)
    Public Delegate Sub ACCTracksRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCTracksRowChangeEvent)
    Public Delegate Sub VersionRowChangeEventHandler(ByVal sender As Object, ByVal e As VersionRowChangeEvent)

    Partial Public Class DataNationRowChangeEvent

        Public Sub New(ByVal row As DataNationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As DataNationRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ACCETeamRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ACCETeamRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ACCETeamRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ACCETeamRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ACCBopListenRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ACCBopListenRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ACCBopListenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ACCBopListenRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ACCBopLawsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ACCBopLawsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ACCBopLawsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ACCBopLawsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class ACCTracksRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As ACCTracksRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As ACCTracksRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As ACCTracksRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

    Public Class VersionRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As VersionRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As VersionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As VersionRow
            Get
                Return Me.eventRow
            End Get
        End Property

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
End Namespace
