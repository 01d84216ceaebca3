Option Strict Off
Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_011
    Inherits DataSetBase

    Partial Public Class _740_011Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase


        ''' <summary>
        ''' ChiaveMov opens the text-column pattern that every String property here repeats. The
        ''' getter gives GetFieldString the raw object held in the column and the column's name. The
        ''' setter gives SetField the raw object already in the column, then the new value, then the
        ''' name.
        ''' </summary>
        Public Property ChiaveMov() As String
            Get
                ' The row indexer returns the stored object unconverted. Turning it into a String
                ' is left entirely to GetFieldString, so whatever it returns for an unset column
                ' is what callers see.
                Return Me.GetFieldString(Me(dt740_011.ChiaveMovColumn), Me.dt740_011.ChiaveMovColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                ' Me(column) is evaluated before the new value is stored, so SetField receives the
                ' previous contents alongside the replacement. No check is made here, so any
                ' string the caller passes, Nothing included, is handed on.
                Me.SetField(Me(dt740_011.ChiaveMovColumn), value, Me.dt740_011.ChiaveMovColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Codice follows the same unchecked text pattern as ChiaveMov. Any value the caller
        ''' supplies goes straight to SetField.
        ''' </summary>
        Public Property Codice() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.CodiceColumn), Me.dt740_011.CodiceColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.CodiceColumn), value, Me.dt740_011.CodiceColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagQuadro is named like a flag but is typed String, and its setter has no allowed-value
        ''' list. Unlike the Short code columns further down, any text is passed to SetField.
        ''' </summary>
        Public Property FlagQuadro() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.FlagQuadroColumn), Me.dt740_011.FlagQuadroColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.FlagQuadroColumn), value, Me.dt740_011.FlagQuadroColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag_PF is also an unchecked String, so nothing here limits it to a fixed set of flag
        ''' values.
        ''' </summary>
        Public Property Flag_PF() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.Flag_PFColumn), Me.dt740_011.Flag_PFColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.Flag_PFColumn), value, Me.dt740_011.Flag_PFColumn.ColumnName)
            End Set
        End Property

        Public Property CodRigo() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.CodRigoColumn), Me.dt740_011.CodRigoColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.CodRigoColumn), value, Me.dt740_011.CodRigoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Flag_CU likewise accepts any text. Any restriction on it would have to live outside this
        ''' property.
        ''' </summary>
        Public Property Flag_CU() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.Flag_CUColumn), Me.dt740_011.Flag_CUColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.Flag_CUColumn), value, Me.dt740_011.Flag_CUColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' AnnoRif is stored through the String helpers, so no numeric or range test applies. Text
        ''' that is not a number at all is accepted just as readily as digits.
        ''' </summary>
        Public Property AnnoRif() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.AnnoRifColumn), Me.dt740_011.AnnoRifColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.AnnoRifColumn), value, Me.dt740_011.AnnoRifColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Stored as a Short, but the setter admits only the codes 0 to 5.
        ''' </summary>
        Public Property Provenienza() As Short
            Get
                ' Short columns are read through GetFieldShort with only the raw value and the
                ' name. They take no negative flag, unlike the Decimal amounts below.
                Return Me.GetFieldShort(Me(dt740_011.ProvenienzaColumn), Me.dt740_011.ProvenienzaColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' The check searches for the value's text inside the list string. It works as an
                ' exact match only because every listed code is one digit. For example, 3 becomes
                ' "3" and is found, while -1 becomes "-1" and 10 becomes "10", and neither occurs
                ' in the string. A two-digit code added to the list would need a different test.
                If Not "0|1|2|3|4|5".Contains(value.ToString) Then
                    ' Interaction.MsgBox is modal and blocks until the user dismisses it. Any code
                    ' that assigns a value outside the list therefore stops at this point,
                    ' including code running without a person at the screen.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_011", value.ToString))
                    ' A rejected value leaves the stored field unchanged and raises no exception.
                    ' A caller learns of the rejection only from the message box or by reading the
                    ' property back.
                    Exit Property
                End If
                ' This line is reached only when the value's text was found in the list. Example:
                ' 5 gives "5", which Contains finds, so the value is stored. A Short's text never
                ' includes "|", so the separators can never produce a match on their own.
                Me.SetField(Me(dt740_011.ProvenienzaColumn), value, Me.dt740_011.ProvenienzaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ProCodFis is an unchecked String. No length or format rule is applied before SetField.
        ''' </summary>
        Public Property ProCodFis() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.ProCodFisColumn), Me.dt740_011.ProCodFisColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.ProCodFisColumn), value, Me.dt740_011.ProCodFisColumn.ColumnName)
            End Set
        End Property

        Public Property ProStato() As Short
            Get
                ' ProStato is read the same way as Provenienza, through GetFieldShort with no
                ' extra argument.
                Return Me.GetFieldShort(Me(dt740_011.ProStatoColumn), Me.dt740_011.ProStatoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Unlike Provenienza, this setter has no list check, so any Short value is stored.
                Me.SetField(Me(dt740_011.ProStatoColumn), value, Me.dt740_011.ProStatoColumn.ColumnName)
            End Set
        End Property

        Public Property ImpAggDocTotD() As Decimal
            Get
                ' The plain getter always passes False for the negative flag. The read-only
                ' overload below lets the caller choose the flag.
                Return Me.GetFieldDec(Me(dt740_011.ImpAggDocTotDColumn), Me.dt740_011.ImpAggDocTotDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                ' The Decimal setter stores the value with its sign exactly as given. The negative
                ' flag exists only on the read side, so nothing about it is recorded when writing.
                Me.SetField(Me(dt740_011.ImpAggDocTotDColumn), value, Me.dt740_011.ImpAggDocTotDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' This overload reads the same column as the property above and passes the caller's flag
        ''' on to GetFieldDec. Writes go only through the parameterless form. Every amount property
        ''' below follows this same pair.
        ''' </summary>
        Public ReadOnly Property ImpAggDocTotD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpAggDocTotDColumn), Me.dt740_011.ImpAggDocTotDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpOnAccTotD reads and writes its own column, independent of ImpAggDocTotD. Assigning
        ''' one amount never alters another.
        ''' </summary>
        Public Property ImpOnAccTotD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpOnAccTotDColumn), Me.dt740_011.ImpOnAccTotDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.ImpOnAccTotDColumn), value, Me.dt740_011.ImpOnAccTotDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Visual Basic chooses between the two forms by argument count. Writing ImpOnAccTotD reads
        ''' with False, while ImpOnAccTotD(True) passes True. Both read the same stored value.
        ''' </summary>
        Public ReadOnly Property ImpOnAccTotD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpOnAccTotDColumn), Me.dt740_011.ImpOnAccTotDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpIntDetTotD follows the same read-write and read-only pair.
        ''' </summary>
        Public Property ImpIntDetTotD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpIntDetTotDColumn), Me.dt740_011.ImpIntDetTotDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.ImpIntDetTotDColumn), value, Me.dt740_011.ImpIntDetTotDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpIntDetTotD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpIntDetTotDColumn), Me.dt740_011.ImpIntDetTotDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' ImpComplSpTotD and ImpComplSpTotDedD, below, are separate columns. Setting one leaves
        ''' the other as it was, so any link between them must be kept by the caller.
        ''' </summary>
        Public Property ImpComplSpTotD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpComplSpTotDColumn), Me.dt740_011.ImpComplSpTotDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.ImpComplSpTotDColumn), value, Me.dt740_011.ImpComplSpTotDColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property ImpComplSpTotD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpComplSpTotDColumn), Me.dt740_011.ImpComplSpTotDColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' ImpComplSpTotDedD has its own column, with the usual unflagged getter and unchecked
        ''' setter.
        ''' </summary>
        Public Property ImpComplSpTotDedD() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpComplSpTotDedDColumn), Me.dt740_011.ImpComplSpTotDedDColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.ImpComplSpTotDedDColumn), value, Me.dt740_011.ImpComplSpTotDedDColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The flag is handed straight to GetFieldDec. This property does no sign handling of its
        ''' own.
        ''' </summary>
        Public ReadOnly Property ImpComplSpTotDedD(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.ImpComplSpTotDedDColumn), Me.dt740_011.ImpComplSpTotDedDColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' NoDataDoc is plain text with no check on the setter.
        ''' </summary>
        Public Property NoDataDoc() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.NoDataDocColumn), Me.dt740_011.NoDataDocColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.NoDataDocColumn), value, Me.dt740_011.NoDataDocColumn.ColumnName)
            End Set
        End Property

        Public Property P4_Rata() As Short
            Get
                ' Instalment fields are read like the other Short columns. Only the setters below
                ' limit their values.
                Return Me.GetFieldShort(Me(dt740_011.P4_RataColumn), Me.dt740_011.P4_RataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Instalment choices 0 to 4 are allowed. The same one-digit substring test
                ' applies, and a rejected value is kept out of the row in the same way as for
                ' Provenienza.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' The message names the column and the table, so a user can tell which field
                    ' refused the value.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P4_Rata della tabella 740_011", value.ToString))
                    ' Exit Property leaves before SetField runs, so the row keeps whatever it held
                    ' before the assignment.
                    Exit Property
                End If
                Me.SetField(Me(dt740_011.P4_RataColumn), value, Me.dt740_011.P4_RataColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P_Rimborso is a Decimal amount placed between the instalment codes. It uses the usual
        ''' pair of properties and has no list check.
        ''' </summary>
        Public Property P_Rimborso() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P_RimborsoColumn), Me.dt740_011.P_RimborsoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.P_RimborsoColumn), value, Me.dt740_011.P_RimborsoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The read-only overload reads the same column as the property above, passing the caller's
        ''' flag instead of False.
        ''' </summary>
        Public ReadOnly Property P_Rimborso(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P_RimborsoColumn), Me.dt740_011.P_RimborsoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property P5_Rata() As Short
            Get
                ' P5_Rata is read like P4_Rata.
                Return Me.GetFieldShort(Me(dt740_011.P5_RataColumn), Me.dt740_011.P5_RataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Uses the same list as P4_Rata.
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    ' A value such as 7 gives "7", which is absent from "0|1|2|3|4", so this
                    ' message is shown.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P5_Rata della tabella 740_011", value.ToString))
                    ' Returning here keeps the earlier P5_Rata value in the row.
                    Exit Property
                End If
                Me.SetField(Me(dt740_011.P5_RataColumn), value, Me.dt740_011.P5_RataColumn.ColumnName)
            End Set
        End Property

        Public Property P6_Rata() As Short
            Get
                ' P6_Rata is read without any check. A value stored by some path other than this
                ' setter, 1 for instance, is returned unchanged.
                Return Me.GetFieldShort(Me(dt740_011.P6_RataColumn), Me.dt740_011.P6_RataColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This list leaves out 1, so P6_Rata accepts only 0, 2, 3 and 4. A value of 1 is
                ' rejected here even though P4_Rata and P5_Rata allow it.
                If Not "0|2|3|4".Contains(value.ToString) Then
                    ' Because P6_Rata's list differs from the other instalment codes, copying a
                    ' value across from P4_Rata can trigger this message even when the source
                    ' value was valid there.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P6_Rata della tabella 740_011", value.ToString))
                    Exit Property
                End If
                ' Only 0, 2, 3 or 4 reach this line.
                Me.SetField(Me(dt740_011.P6_RataColumn), value, Me.dt740_011.P6_RataColumn.ColumnName)
            End Set
        End Property

        Public Property P7CalcTotInt() As Short
            Get
                ' The getter returns the stored Short as it is. The setter's 0-or-1 rule is not
                ' re-applied on read.
                Return Me.GetFieldShort(Me(dt740_011.P7CalcTotIntColumn), Me.dt740_011.P7CalcTotIntColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' This is a two-state choice, so only 0 or 1 pass.
                If Not "0|1".Contains(value.ToString) Then
                    ' Example: 2 gives "2", which does not occur in "0|1", so the value is refused
                    ' here.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7CalcTotInt della tabella 740_011", value.ToString))
                    Exit Property
                End If
                Me.SetField(Me(dt740_011.P7CalcTotIntColumn), value, Me.dt740_011.P7CalcTotIntColumn.ColumnName)
            End Set
        End Property

        Public Property P7CalcMutuo() As Short
            Get
                ' P7CalcMutuo is read through GetFieldShort like every other coded field.
                Return Me.GetFieldShort(Me(dt740_011.P7CalcMutuoColumn), Me.dt740_011.P7CalcMutuoColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                ' Only the codes 0 to 3 pass. Any other value shows the message and leaves the
                ' field unchanged.
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna P7CalcMutuo della tabella 740_011", value.ToString))
                    Exit Property
                End If
                ' Only codes that passed the "0|1|2|3" test are stored here.
                Me.SetField(Me(dt740_011.P7CalcMutuoColumn), value, Me.dt740_011.P7CalcMutuoColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P_ImmoNoAbPri is an unchecked String, handled like ChiaveMov.
        ''' </summary>
        Public Property P_ImmoNoAbPri() As String
            Get
                Return Me.GetFieldString(Me(dt740_011.P_ImmoNoAbPriColumn), Me.dt740_011.P_ImmoNoAbPriColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Me(dt740_011.P_ImmoNoAbPriColumn), value, Me.dt740_011.P_ImmoNoAbPriColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' P7CostoAcqImmo follows the amount pair. The setter stores the Decimal as given, and the
        ''' overload only changes the flag passed when reading.
        ''' </summary>
        Public Property P7CostoAcqImmo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7CostoAcqImmoColumn), Me.dt740_011.P7CostoAcqImmoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.P7CostoAcqImmoColumn), value, Me.dt740_011.P7CostoAcqImmoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P7CostoAcqImmo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7CostoAcqImmoColumn), Me.dt740_011.P7CostoAcqImmoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P7CapitaleMutuo is independent of P7CapNewMutuo and P7Residua. No property here derives
        ''' one amount from another, so all three must be set separately.
        ''' </summary>
        Public Property P7CapitaleMutuo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7CapitaleMutuoColumn), Me.dt740_011.P7CapitaleMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.P7CapitaleMutuoColumn), value, Me.dt740_011.P7CapitaleMutuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P7CapitaleMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7CapitaleMutuoColumn), Me.dt740_011.P7CapitaleMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' P7Residua has the standard amount getter, setter and flagged read-only form.
        ''' </summary>
        Public Property P7Residua() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7ResiduaColumn), Me.dt740_011.P7ResiduaColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.P7ResiduaColumn), value, Me.dt740_011.P7ResiduaColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P7Residua(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7ResiduaColumn), Me.dt740_011.P7ResiduaColumn.ColumnName, bolNegative)
            End Get
        End Property
        ''' <summary>
        ''' P7CapNewMutuo closes the row class with the same pattern: False on a plain read, an
        ''' unchecked write, and the caller's flag in the overload below.
        ''' </summary>
        Public Property P7CapNewMutuo() As Decimal
            Get
                Return Me.GetFieldDec(Me(dt740_011.P7CapNewMutuoColumn), Me.dt740_011.P7CapNewMutuoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Decimal)
                Me.SetField(Me(dt740_011.P7CapNewMutuoColumn), value, Me.dt740_011.P7CapNewMutuoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property P7CapNewMutuo(ByVal bolNegative As Boolean) As Decimal
            Get
                ' As with every flagged overload, the argument goes unchanged to GetFieldDec.
                Return Me.GetFieldDec(Me(dt740_011.P7CapNewMutuoColumn), Me.dt740_011.P7CapNewMutuoColumn.ColumnName, bolNegative)
            End Get
        End Property

    End Class

End Class
