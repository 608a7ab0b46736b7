Option Strict Off
Option Explicit On

'The row change delegates of the twelve tables and the event argument classes that
'FY3DataDataSet.TempRowsChangeEvents.Designer.vb does not hold.
Partial Public Class FY3DataDataSet

    Public Delegate Sub tblBathyHpsoInterpRowChangeEventHandler(ByVal sender As Object, ByVal e As tblBathyHpsoInterpRowChangeEvent)

    Public Delegate Sub tblDailyClimateRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDailyClimateRowChangeEvent)

    Public Delegate Sub tblDailyStreamflowRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDailyStreamflowRowChangeEvent)

    Public Delegate Sub tblMainReservoirTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMainReservoirTableRowChangeEvent)

    Public Delegate Sub tblPublicWaterSuppliersRowChangeEventHandler(ByVal sender As Object, ByVal e As tblPublicWaterSuppliersRowChangeEvent)

    Public Delegate Sub tblWaterUseRowChangeEventHandler(ByVal sender As Object, ByVal e As tblWaterUseRowChangeEvent)

    Public Delegate Sub tblSYEBasinCharacteristicsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSYEBasinCharacteristicsRowChangeEvent)

    Public Delegate Sub tblDillaStQRowChangeEventHandler(ByVal sender As Object, ByVal e As tblDillaStQRowChangeEvent)

    Public Delegate Sub tblTempConfigurationTableRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTempConfigurationTableRowChangeEvent)

    Public Delegate Sub tblTempWURowChangeEventHandler(ByVal sender As Object, ByVal e As tblTempWURowChangeEvent)

    Public Delegate Sub tblTempSimOptionsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTempSimOptionsRowChangeEvent)

    Public Delegate Sub tblTempResInfoRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTempResInfoRowChangeEvent)

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblWaterUseRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblWaterUseRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblWaterUseRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblWaterUseRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblSYEBasinCharacteristicsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblSYEBasinCharacteristicsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblSYEBasinCharacteristicsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblSYEBasinCharacteristicsRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblDillaStQRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblDillaStQRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblDillaStQRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblDillaStQRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTempConfigurationTableRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTempConfigurationTableRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTempConfigurationTableRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTempConfigurationTableRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTempWURowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTempWURow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTempWURow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTempWURow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTempSimOptionsRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTempSimOptionsRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTempSimOptionsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTempSimOptionsRow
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

    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tblTempResInfoRowChangeEvent
        Inherits Global.System.EventArgs

        Private eventRow As tblTempResInfoRow

        Private eventAction As Global.System.Data.DataRowAction

        Public Sub New(ByVal row As tblTempResInfoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        Public ReadOnly Property Row() As tblTempResInfoRow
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
