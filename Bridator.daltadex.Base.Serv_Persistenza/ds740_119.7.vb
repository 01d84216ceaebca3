' Provides typed Int64 access to the cells of one row of the dt740_119 table. For most columns the
' row exposes two accessors: a read/write property and a ReadOnly overload of the same name that
' takes a Boolean. Every read goes through GetFieldlong, which receives the cell value, the column
' name and a flag. Every write goes through SetField, which receives the cell, the new value and
' the column name. The parameterless getters always pass False, so they return the same as their
' overloads called with False. Option Strict Off lets implicit narrowing conversions and
' late-bound calls compile without error.
Option Strict Off
Option Explicit On

Imports System
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_119
    Inherits DataSetBase

    Partial Public Class _740_119Row
        Inherits DataRowBase

        ''' <summary>
        ''' Read-only accessor in which the caller chooses the flag. For example,
        ''' row.S50CR_DifferC2(True) reaches GetFieldlong as (cell, column name, True). Because it
        ''' has no setter, assigning through this form does not compile.
        ''' </summary>
        Public ReadOnly Property S50CR_DifferC2(ByVal bolNegative As Boolean) As Int64

            Get
                ' Me(column) indexes the row by its DataColumn object, so the cell is found
                ' without a lookup by name. The column name is passed to GetFieldlong as a
                ' separate argument taken from the same column object.
                Return GetFieldlong(Me(Me.dt740_119.S50CR_DifferC2Column), Me.dt740_119.S50CR_DifferC2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' VB tells this property and the overload at 30 apart by their argument lists.
        ''' row.S51CR_SvalC1 resolves here, and row.S51CR_SvalC1(True) resolves to the overload.
        ''' </summary>
        Public Property S51CR_SvalC1 As Int64
            Get
                ' The hard-coded False makes this getter equivalent to S51CR_SvalC1(False). Both
                ' forms read the same cell through the same call.
                Return GetFieldlong(Me(Me.dt740_119.S51CR_SvalC1Column), Me.dt740_119.S51CR_SvalC1Column.ColumnName, False)
            End Get
            Set
                ' value is the implicit Set parameter. The cell, the Int64 and the column name all
                ' go to SetField, so any checks or conversions on store happen in that call, not
                ' in this property.
                SetField(Me(Me.dt740_119.S51CR_SvalC1Column), value, Me.dt740_119.S51CR_SvalC1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload is ReadOnly, so code that assigns a value must use the parameterless
        ''' S51CR_SvalC1 above.
        ''' </summary>
        Public ReadOnly Property S51CR_SvalC1(ByVal bolNegative As Boolean) As Int64

            Get
                ' The flag is forwarded unchanged. How it affects the returned Int64 depends only
                ' on GetFieldlong.
                Return GetFieldlong(Me(Me.dt740_119.S51CR_SvalC1Column), Me.dt740_119.S51CR_SvalC1Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Same pattern as S51CR_SvalC1: read with a fixed False, and write through SetField.
        ''' </summary>
        Public Property S51CR_SvalC2 As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S51CR_SvalC2Column), Me.dt740_119.S51CR_SvalC2Column.ColumnName, False)
            End Get
            Set
                ' The getter and setter take their cell and column name from the same
                ' S51CR_SvalC2Column, so a read after a write addresses the same cell.
                SetField(Me(Me.dt740_119.S51CR_SvalC2Column), value, Me.dt740_119.S51CR_SvalC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S51CR_SvalC2. Calling it with False gives the same GetFieldlong call as
        ''' the plain getter.
        ''' </summary>
        Public ReadOnly Property S51CR_SvalC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S51CR_SvalC2Column), Me.dt740_119.S51CR_SvalC2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Read/write accessor for S52CR_RisFinC1. It is paired with the flagged overload at 62.
        ''' </summary>
        Public Property S52CR_RisFinC1 As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S52CR_RisFinC1Column), Me.dt740_119.S52CR_RisFinC1Column.ColumnName, False)
            End Get
            Set
                ' If the column object on dt740_119 were renamed, both this setter and the getter
                ' above would need the same change.
                SetField(Me(Me.dt740_119.S52CR_RisFinC1Column), value, Me.dt740_119.S52CR_RisFinC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S52CR_RisFinC1(ByVal bolNegative As Boolean) As Int64

            Get
                ' The caller passes bolNegative through to GetFieldlong together with the cell and
                ' the column name.
                Return GetFieldlong(Me(Me.dt740_119.S52CR_RisFinC1Column), Me.dt740_119.S52CR_RisFinC1Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for the S52CR_RisFinC2 column. It follows the same read-with-False,
        ''' write-through-SetField shape as its neighbours.
        ''' </summary>
        Public Property S52CR_RisFinC2 As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S52CR_RisFinC2Column), Me.dt740_119.S52CR_RisFinC2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S52CR_RisFinC2Column), value, Me.dt740_119.S52CR_RisFinC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S52CR_RisFinC2. Being ReadOnly, it offers no way to write the cell.
        ''' </summary>
        Public ReadOnly Property S52CR_RisFinC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S52CR_RisFinC2Column), Me.dt740_119.S52CR_RisFinC2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Read/write accessor for S53CR_ValoreC1. The flagged overload at 94 reads the same cell.
        ''' </summary>
        Public Property S53CR_ValoreC1 As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S53CR_ValoreC1Column), Me.dt740_119.S53CR_ValoreC1Column.ColumnName, False)
            End Get
            Set
                ' Store path: SetField receives this row's S53CR_ValoreC1 cell and the assigned
                ' Int64.
                SetField(Me(Me.dt740_119.S53CR_ValoreC1Column), value, Me.dt740_119.S53CR_ValoreC1Column.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S53CR_ValoreC1(ByVal bolNegative As Boolean) As Int64

            Get
                ' Worked trace: row.S53CR_ValoreC1(True) becomes
                ' GetFieldlong(row(S53CR_ValoreC1Column), S53CR_ValoreC1Column.ColumnName, True).
                Return GetFieldlong(Me(Me.dt740_119.S53CR_ValoreC1Column), Me.dt740_119.S53CR_ValoreC1Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S53CR_ValoreC2, built the same way as S53CR_ValoreC1.
        ''' </summary>
        Public Property S53CR_ValoreC2 As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S53CR_ValoreC2Column), Me.dt740_119.S53CR_ValoreC2Column.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S53CR_ValoreC2Column), value, Me.dt740_119.S53CR_ValoreC2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Overload of S53CR_ValoreC2 that reads the same cell as 102, with the flag chosen by the
        ''' caller.
        ''' </summary>
        Public ReadOnly Property S53CR_ValoreC2(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S53CR_ValoreC2Column), Me.dt740_119.S53CR_ValoreC2Column.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Read/write accessor for S97ImmImmat. Reads fix the flag at False.
        ''' </summary>
        Public Property S97ImmImmat As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S97ImmImmatColumn), Me.dt740_119.S97ImmImmatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S97ImmImmatColumn), value, Me.dt740_119.S97ImmImmatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S97ImmImmat. Only this form lets a caller pass True to GetFieldlong for
        ''' this column.
        ''' </summary>
        Public ReadOnly Property S97ImmImmat(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S97ImmImmatColumn), Me.dt740_119.S97ImmImmatColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor pair for S98_c1FdoAmmort begins here. Its column object is
        ''' S98_c1FdoAmmortColumn on dt740_119.
        ''' </summary>
        Public Property S98_c1FdoAmmort As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S98_c1FdoAmmortColumn), Me.dt740_119.S98_c1FdoAmmortColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S98_c1FdoAmmortColumn), value, Me.dt740_119.S98_c1FdoAmmortColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Read-only S98_c1FdoAmmort with a caller-chosen flag, forwarded to GetFieldlong.
        ''' </summary>
        Public ReadOnly Property S98_c1FdoAmmort(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S98_c1FdoAmmortColumn), Me.dt740_119.S98_c1FdoAmmortColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S98_c2ImmMat, following the same getter and setter pattern.
        ''' </summary>
        Public Property S98_c2ImmMat As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S98_c2ImmMatColumn), Me.dt740_119.S98_c2ImmMatColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S98_c2ImmMatColumn), value, Me.dt740_119.S98_c2ImmMatColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S98_c2ImmMat. Calling it with False matches the plain getter at 150.
        ''' </summary>
        Public ReadOnly Property S98_c2ImmMat(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S98_c2ImmMatColumn), Me.dt740_119.S98_c2ImmMatColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Read/write accessor for S99ImmFin.
        ''' </summary>
        Public Property S99ImmFin As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S99ImmFinColumn), Me.dt740_119.S99ImmFinColumn.ColumnName, False)
            End Get
            Set
                ' For example, row.S99ImmFin = 1500 hands 1500 to SetField along with the
                ' S99ImmFin cell and the column name.
                SetField(Me(Me.dt740_119.S99ImmFinColumn), value, Me.dt740_119.S99ImmFinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S99ImmFin(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S99ImmFinColumn), Me.dt740_119.S99ImmFinColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S100Rimanenze. Its flagged overload follows at 190.
        ''' </summary>
        Public Property S100Rimanenze As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S100RimanenzeColumn), Me.dt740_119.S100RimanenzeColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S100RimanenzeColumn), value, Me.dt740_119.S100RimanenzeColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property S100Rimanenze(ByVal bolNegative As Boolean) As Int64

            Get
                ' The caller's flag goes to GetFieldlong for the S100Rimanenze cell.
                Return GetFieldlong(Me(Me.dt740_119.S100RimanenzeColumn), Me.dt740_119.S100RimanenzeColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S101CrClienti. Reads pass False and writes go through SetField.
        ''' </summary>
        Public Property S101CrClienti As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S101CrClientiColumn), Me.dt740_119.S101CrClientiColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S101CrClientiColumn), value, Me.dt740_119.S101CrClientiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S101CrClienti, with no setter.
        ''' </summary>
        Public ReadOnly Property S101CrClienti(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S101CrClientiColumn), Me.dt740_119.S101CrClientiColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S102AltriCred, with the same two-form layout.
        ''' </summary>
        Public Property S102AltriCred As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S102AltriCredColumn), Me.dt740_119.S102AltriCredColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S102AltriCredColumn), value, Me.dt740_119.S102AltriCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S102AltriCred, forwarding bolNegative unchanged.
        ''' </summary>
        Public ReadOnly Property S102AltriCred(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S102AltriCredColumn), Me.dt740_119.S102AltriCredColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S103AttFinNoImm.
        ''' </summary>
        Public Property S103AttFinNoImm As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S103AttFinNoImmColumn), Me.dt740_119.S103AttFinNoImmColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S103AttFinNoImmColumn), value, Me.dt740_119.S103AttFinNoImmColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S103AttFinNoImm.
        ''' </summary>
        Public ReadOnly Property S103AttFinNoImm(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S103AttFinNoImmColumn), Me.dt740_119.S103AttFinNoImmColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S104DispLiq. It reads and writes the S104DispLiqColumn cell.
        ''' </summary>
        Public Property S104DispLiq As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S104DispLiqColumn), Me.dt740_119.S104DispLiqColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S104DispLiqColumn), value, Me.dt740_119.S104DispLiqColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S104DispLiq.
        ''' </summary>
        Public ReadOnly Property S104DispLiq(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S104DispLiqColumn), Me.dt740_119.S104DispLiqColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S105RatRiscAtt.
        ''' </summary>
        Public Property S105RatRiscAtt As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S105RatRiscAttColumn), Me.dt740_119.S105RatRiscAttColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S105RatRiscAttColumn), value, Me.dt740_119.S105RatRiscAttColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S105RatRiscAtt.
        ''' </summary>
        Public ReadOnly Property S105RatRiscAtt(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S105RatRiscAttColumn), Me.dt740_119.S105RatRiscAttColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S106TotAttivo. Like the other columns, its value is stored as given through
        ''' SetField and is not computed here.
        ''' </summary>
        Public Property S106TotAttivo As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S106TotAttivoColumn), Me.dt740_119.S106TotAttivoColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S106TotAttivoColumn), value, Me.dt740_119.S106TotAttivoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S106TotAttivo.
        ''' </summary>
        Public ReadOnly Property S106TotAttivo(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S106TotAttivoColumn), Me.dt740_119.S106TotAttivoColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S107_c1PNIniz. Its overload is at 302.
        ''' </summary>
        Public Property S107_c1PNIniz As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S107_c1PNInizColumn), Me.dt740_119.S107_c1PNInizColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S107_c1PNInizColumn), value, Me.dt740_119.S107_c1PNInizColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S107_c1PNIniz.
        ''' </summary>
        Public ReadOnly Property S107_c1PNIniz(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S107_c1PNInizColumn), Me.dt740_119.S107_c1PNInizColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S107_c2PNTot, which uses its own column object separate from S107_c1PNIniz.
        ''' </summary>
        Public Property S107_c2PNTot As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S107_c2PNTotColumn), Me.dt740_119.S107_c2PNTotColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S107_c2PNTotColumn), value, Me.dt740_119.S107_c2PNTotColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S107_c2PNTot.
        ''' </summary>
        Public ReadOnly Property S107_c2PNTot(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S107_c2PNTotColumn), Me.dt740_119.S107_c2PNTotColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S108FdoRisc.
        ''' </summary>
        Public Property S108FdoRisc As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S108FdoRiscColumn), Me.dt740_119.S108FdoRiscColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S108FdoRiscColumn), value, Me.dt740_119.S108FdoRiscColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S108FdoRisc.
        ''' </summary>
        Public ReadOnly Property S108FdoRisc(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S108FdoRiscColumn), Me.dt740_119.S108FdoRiscColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Accessor for S109TFR.
        ''' </summary>
        Public Property S109TFR As Int64
            Get
                Return GetFieldlong(Me(Me.dt740_119.S109TFRColumn), Me.dt740_119.S109TFRColumn.ColumnName, False)
            End Get
            Set
                SetField(Me(Me.dt740_119.S109TFRColumn), value, Me.dt740_119.S109TFRColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Flagged read of S109TFR, forwarding the caller's flag.
        ''' </summary>
        Public ReadOnly Property S109TFR(ByVal bolNegative As Boolean) As Int64

            Get
                Return GetFieldlong(Me(Me.dt740_119.S109TFRColumn), Me.dt740_119.S109TFRColumn.ColumnName, bolNegative)
            End Get

        End Property

        ''' <summary>
        ''' Read/write accessor for S110DebEntro12, which has only this form here. Calls that pass a
        ''' Boolean, such as S110DebEntro12(True), will not resolve to it.
        ''' </summary>
        Public Property S110DebEntro12 As Int64
            Get
                ' The fixed False flag matches the other parameterless getters.
                Return GetFieldlong(Me(Me.dt740_119.S110DebEntro12Column), Me.dt740_119.S110DebEntro12Column.ColumnName, False)
            End Get
            Set
                ' The S110DebEntro12 cell and its column name go to SetField, the same path every
                ' setter here uses.
                SetField(Me(Me.dt740_119.S110DebEntro12Column), value, Me.dt740_119.S110DebEntro12Column.ColumnName)
            End Set
        End Property

    End Class
End Class
