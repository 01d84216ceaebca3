' Exposes each column of an F24_070 data row as a typed property, so callers read and write the
' row by name instead of by column index. Every getter takes the row's current cell, looked up
' through the matching column object on dtF24_070, and passes it with that column's name to a
' base-class helper. Text columns use GetFieldString and Int16 columns use GetFieldShort. Every
' setter hands the new value, the current cell and the column name to the base SetField. Only
' NoChiusa and GestAnagra check the value first against a fixed list of allowed codes; a rejected
' value shows a message box and the setter returns without writing.
Imports System
Imports Bridator.Framework.Base.Serv_DefBase
Imports Microsoft.VisualBasic
Imports System.Data


Partial Public Class dsTraVer_Dichiarazione
    Inherits DataSetBase


    Partial Public Class _F24_070Row
        Inherits DataRowBase

        ''' <summary>
        ''' Text column. Both accessors resolve the cell through the column object and also pass its
        ''' ColumnName, so the base helpers receive the name along with the value. Each string
        ''' property below follows this same shape.
        ''' </summary>
        Public Property OraVar() As String
            Get
                ' The indexer argument and the name argument come from the same column object, so
                ' within one property they cannot refer to different columns.
                Return MyBase.GetFieldString(Me(dtF24_070.OraVarColumn), dtF24_070.OraVarColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.OraVarColumn), Value, dtF24_070.OraVarColumn.ColumnName)
            End Set
        End Property




        ''' <summary>
        ''' No format or value check happens in this setter: any string is passed to SetField as
        ''' given.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.FlagEditColumn), dtF24_070.FlagEditColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.FlagEditColumn), Value, dtF24_070.FlagEditColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Plain string accessor with no checks, built the same way as OraVar.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.ChiavePadreColumn), dtF24_070.ChiavePadreColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.ChiavePadreColumn), Value, dtF24_070.ChiavePadreColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column whose setter limits the value to the codes 0 and 1.
        ''' </summary>
        Public Property NoChiusa() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.NoChiusaColumn), dtF24_070.NoChiusaColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' The check is a substring test of the value's text against "0|1". 0 gives "0" and
                ' 1 gives "1", and both are found. 2 gives "2" and -1 gives "-1", and neither is
                ' found. The separator never appears in an Int16's text, so only 0 and 1 can pass.
                If "0|1".Contains(Value.ToString()) = False Then
                    ' MsgBox comes from the Microsoft.VisualBasic import and blocks until the user
                    ' closes it. The message names the rejected value, the column and the table.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna NoChiusa della tabella F24_070", Value.ToString))
                    ' Leaves the setter without calling SetField and without raising an error, so
                    ' the cell keeps its previous value. A caller that needs to know the write was
                    ' refused must read the property back.
                    Exit Property
                End If
                MyBase.SetField(Me(dtF24_070.NoChiusaColumn), Value, dtF24_070.NoChiusaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Int16 column whose setter accepts only 1, 2 or 3.
        ''' </summary>
        Public Property GestAnagra() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.GestAnagraColumn), dtF24_070.GestAnagraColumn.ColumnName)
            End Get
            Set(Value As Int16)
                ' Same substring test as NoChiusa, this time against "1|2|3". For 3 the text "3"
                ' is found, so the value is written. For 0 ("0") and 4 ("4") nothing is found, so
                ' both are rejected. Zero, the default value of an Int16, is therefore refused
                ' here.
                If "1|2|3".Contains(Value.ToString()) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna GestAnagra della tabella F24_070", Value.ToString))
                    ' A rejected value stops here, before SetField, so the stored code stays
                    ' unchanged.
                    Exit Property
                End If
                MyBase.SetField(Me(dtF24_070.GestAnagraColumn), Value, dtF24_070.GestAnagraColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String column with no validation in either accessor.
        ''' </summary>
        Public Property CodBanca() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodBancaColumn), dtF24_070.CodBancaColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodBancaColumn), Value, dtF24_070.CodBancaColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column with no allowed-value list in its setter. Unlike NoChiusa and GestAnagra,
        ''' any Int16 from -32768 to 32767 is passed straight to SetField.
        ''' </summary>
        Public Property ModVer() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.ModVerColumn), dtF24_070.ModVerColumn.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.ModVerColumn), Value, dtF24_070.ModVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor; the setter forwards the value unchanged to SetField.
        ''' </summary>
        Public Property CodComCon() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodComConColumn), dtF24_070.CodComConColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodComConColumn), Value, dtF24_070.CodComConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor following the common get/set pattern.
        ''' </summary>
        Public Property Conces() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.ConcesColumn), dtF24_070.ConcesColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.ConcesColumn), Value, dtF24_070.ConcesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Typed as String, so this property itself does no numeric conversion of the code.
        ''' </summary>
        Public Property CodAbi() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodAbiColumn), dtF24_070.CodAbiColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodAbiColumn), Value, dtF24_070.CodAbiColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same shape as CodAbi: a string accessor with no conversion or check.
        ''' </summary>
        Public Property CodCab() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodCabColumn), dtF24_070.CodCabColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodCabColumn), Value, dtF24_070.CodCabColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column read through GetFieldShort. Its setter has no range check, so every Int16
        ''' is forwarded.
        ''' </summary>
        Public Property UffCen() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.UffCenColumn), dtF24_070.UffCenColumn.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.UffCenColumn), Value, dtF24_070.UffCenColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' First of a run of string properties, CodComUff through CodCon, that share one shape.
        ''' Each reaches its own column only through its matching Column member of dtF24_070.
        ''' </summary>
        Public Property CodComUff() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodComUffColumn), dtF24_070.CodComUffColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodComUffColumn), Value, dtF24_070.CodComUffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor. The setter does no trimming or length check before SetField.
        ''' </summary>
        Public Property ComUff() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.ComUffColumn), dtF24_070.ComUffColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.ComUffColumn), Value, dtF24_070.ComUffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor, identical in structure to the properties around it.
        ''' </summary>
        Public Property ProUff() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.ProUffColumn), dtF24_070.ProUffColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.ProUffColumn), Value, dtF24_070.ProUffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as text; this property applies no numeric or length rule of its own.
        ''' </summary>
        Public Property CapUff() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CapUffColumn), dtF24_070.CapUffColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CapUffColumn), Value, dtF24_070.CapUffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with no validation.
        ''' </summary>
        Public Property Luogo() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.LuogoColumn), dtF24_070.LuogoColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.LuogoColumn), Value, dtF24_070.LuogoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor using UffCen's sibling columns' same pattern but typed as String.
        ''' </summary>
        Public Property CodUff() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodUffColumn), dtF24_070.CodUffColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodUffColumn), Value, dtF24_070.CodUffColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor forwarding directly to the base helpers.
        ''' </summary>
        Public Property CodCon() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.CodConColumn), dtF24_070.CodConColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.CodConColumn), Value, dtF24_070.CodConColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Held as a string rather than a Date; this property performs no date parsing or
        ''' validation in either direction.
        ''' </summary>
        Public Property DataRif() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.DataRifColumn), dtF24_070.DataRifColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.DataRifColumn), Value, dtF24_070.DataRifColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with no checks.
        ''' </summary>
        Public Property NumVer() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.NumVerColumn), dtF24_070.NumVerColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.NumVerColumn), Value, dtF24_070.NumVerColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column. As with ModVer, the setter applies no allowed-value test.
        ''' </summary>
        Public Property Filler07() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.Filler07Column), dtF24_070.Filler07Column.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.Filler07Column), Value, dtF24_070.Filler07Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column read through GetFieldShort and written without any range test.
        ''' </summary>
        Public Property UtiCred() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.UtiCredColumn), dtF24_070.UtiCredColumn.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.UtiCredColumn), Value, dtF24_070.UtiCredColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with no validation.
        ''' </summary>
        Public Property Filler01() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Filler01Column), dtF24_070.Filler01Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Filler01Column), Value, dtF24_070.Filler01Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' A path kept as text; nothing in this property checks its form or existence.
        ''' </summary>
        Public Property PathFileOld() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.PathFileOldColumn), dtF24_070.PathFileOldColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.PathFileOldColumn), Value, dtF24_070.PathFileOldColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with the common pattern.
        ''' </summary>
        Public Property FreeBarF() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.FreeBarFColumn), dtF24_070.FreeBarFColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.FreeBarFColumn), Value, dtF24_070.FreeBarFColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column whose setter forwards any value, with no combo-style list like NoChiusa's.
        ''' </summary>
        Public Property Accesso4Quadro() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.Accesso4QuadroColumn), dtF24_070.Accesso4QuadroColumn.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.Accesso4QuadroColumn), Value, dtF24_070.Accesso4QuadroColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with no checks.
        ''' </summary>
        Public Property ProfTel() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.ProfTelColumn), dtF24_070.ProfTelColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.ProfTelColumn), Value, dtF24_070.ProfTelColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Int16 column like NoChiusa but with no allowed-value test, so every Int16 reaches
        ''' SetField.
        ''' </summary>
        Public Property TipoCons() As Int16
            Get
                Return MyBase.GetFieldShort(Me(dtF24_070.TipoConsColumn), dtF24_070.TipoConsColumn.ColumnName)
            End Get
            Set(Value As Int16)
                MyBase.SetField(Me(dtF24_070.TipoConsColumn), Value, dtF24_070.TipoConsColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor, same pattern as Filler01.
        ''' </summary>
        Public Property Filler02() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Filler02Column), dtF24_070.Filler02Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Filler02Column), Value, dtF24_070.Filler02Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor; the setter stores the given text as is.
        ''' </summary>
        Public Property Avvertenze() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.AvvertenzeColumn), dtF24_070.AvvertenzeColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.AvvertenzeColumn), Value, dtF24_070.AvvertenzeColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' String accessor with no validation of its content.
        ''' </summary>
        Public Property AutAddebito() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.AutAddebitoColumn), dtF24_070.AutAddebitoColumn.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.AutAddebitoColumn), Value, dtF24_070.AutAddebitoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Copia1 to Copia4 are four parallel string columns with identical accessors. Each one
        ''' must use its own Column member in both the indexer and the ColumnName argument. An
        ''' accessor copied but left pointing at the wrong column would still compile and would read
        ''' or write its neighbour.
        ''' </summary>
        Public Property Copia1() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Copia1Column), dtF24_070.Copia1Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Copia1Column), Value, dtF24_070.Copia1Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second of the four parallel copy columns; it uses Copia2Column in every argument.
        ''' </summary>
        Public Property Copia2() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Copia2Column), dtF24_070.Copia2Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Copia2Column), Value, dtF24_070.Copia2Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Third of the copy columns; it uses Copia3Column in every argument.
        ''' </summary>
        Public Property Copia3() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Copia3Column), dtF24_070.Copia3Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Copia3Column), Value, dtF24_070.Copia3Column.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last property of the row class; it uses Copia4Column in every argument and ends the set
        ''' of typed accessors for this table.
        ''' </summary>
        Public Property Copia4() As String
            Get
                Return MyBase.GetFieldString(Me(dtF24_070.Copia4Column), dtF24_070.Copia4Column.ColumnName)
            End Get
            Set(Value As String)
                MyBase.SetField(Me(dtF24_070.Copia4Column), Value, dtF24_070.Copia4Column.ColumnName)
            End Set
        End Property

    End Class

End Class
