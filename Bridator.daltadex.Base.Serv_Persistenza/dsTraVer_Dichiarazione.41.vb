' Typed read and write accessors for one row of the F24_088 table in the dsTraVer_Dichiarazione
' dataset. The row class is declared Partial, so these members sit beside the class's other parts.
' Every getter reads its cell through GetFieldString or GetFieldShort, and every setter writes
' through SetField. Each call passes the cell, taken from the row's indexer with a dtF24_088
' column object, together with that column's name. Only the Forzatura setter checks its input;
' every other setter passes the value on unchanged.
Imports System


Partial Public Class dsTraVer_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase


    Public Partial Class _F24_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

#Region " Constructor "
#End Region 'Constructor 

#Region " Accessors "


        ''' <summary>
        ''' The getter and setter name the same column object, so both always address one cell.
        ''' Changing the column in one of them but not the other would make reads and writes hit
        ''' different cells.
        ''' </summary>
        Public Property DatVar() As String
            Get
                ' The column name travels with the cell so the base helper can refer to the column
                ' by name. How a missing or null cell becomes a String is decided inside
                ' GetFieldString, not here.
                Return GetFieldString(Of String)(Me(dtF24_088.DatVarColumn), dtF24_088.DatVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' Writes go through the base-class SetField rather than assigning the indexer
                ' directly, so any handling the base row applies to stores also applies to each
                ' property below.
                SetField(Of String)(Me(dtF24_088.DatVarColumn), Value, dtF24_088.DatVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' OldOraVar and OldVar_Ora further down are distinct columns with their own column
        ''' objects. Writing one never changes the other.
        ''' </summary>
        Public Property OldOraVar() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.OldOraVarColumn), dtF24_088.OldOraVarColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.OldOraVarColumn), Value, dtF24_088.OldOraVarColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' FlagEdit is stored as free text. Nothing in this accessor limits it to a fixed set of
        ''' values.
        ''' </summary>
        Public Property FlagEdit() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.FlagEditColumn), dtF24_088.FlagEditColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.FlagEditColumn), Value, dtF24_088.FlagEditColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ChiavePadre and ChiaveCustom are plain string columns. These accessors do not check them
        ''' against any other row or table.
        ''' </summary>
        Public Property ChiavePadre() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.ChiavePadreColumn), dtF24_088.ChiavePadreColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.ChiavePadreColumn), Value, dtF24_088.ChiavePadreColumn.ColumnName)
            End Set
        End Property

        Public Property ChiaveCustom() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.ChiaveCustomColumn), dtF24_088.ChiaveCustomColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.ChiaveCustomColumn), Value, dtF24_088.ChiaveCustomColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Var_Data is a separate column from DatVar above, and each is reached only through its
        ''' own column object.
        ''' </summary>
        Public Property Var_Data() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Var_DataColumn), dtF24_088.Var_DataColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Var_DataColumn), Value, dtF24_088.Var_DataColumn.ColumnName)
            End Set
        End Property

        Public Property OldVar_Ora() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.OldVar_OraColumn), dtF24_088.OldVar_OraColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.OldVar_OraColumn), Value, dtF24_088.OldVar_OraColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Filler001, Filler, FillerSim and the Filler01 to Filler09 series are all separate
        ''' columns with the same read and write pattern. None of their setters trims, pads or
        ''' validates the value.
        ''' </summary>
        Public Property Filler001() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler001Column), dtF24_088.Filler001Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler001Column), Value, dtF24_088.Filler001Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' PronSta is typed String here, so no parsing or conversion happens in the accessor
        ''' itself.
        ''' </summary>
        Public Property PronSta() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.PronStaColumn), dtF24_088.PronStaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.PronStaColumn), Value, dtF24_088.PronStaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Forzatura is one of three Short columns. It is read with GetFieldShort(Of Short) instead
        ''' of the string helper.
        ''' </summary>
        Public Property Forzatura() As Short
            Get
                Return GetFieldShort(Of Short)(Me(dtF24_088.ForzaturaColumn), dtF24_088.ForzaturaColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                ' The allowed values are held as pipe-separated text. The check below tests them
                ' as a substring match against the decimal text of Value.
                Dim combostring As String
                combostring = "0|1"
                ' Contains is a substring test, so any Value whose text appears inside "0|1"
                ' passes. The only numeric substrings there are "0" and "1", so exactly 0 and 1
                ' are accepted. Setting 2 gives "2" and setting -1 gives "-1"; neither is found,
                ' so both are refused. Multi-digit entries would let their digits match too: with
                ' "0|12", a Value of 2 would pass because "2" occurs inside "12".
                If Not combostring.Contains(Value.ToString) Then
                    ' A refused value brings up a modal message box naming the value, and then the
                    ' setter returns normally. No exception reaches the caller, and the stored
                    ' Forzatura keeps its previous value. Code that sets it cannot assume the
                    ' write took effect.
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Forzatura della tabella F24_088", Value.ToString))
                Else
                    ' Only values that passed the list check reach SetField, so this is the sole
                    ' path that changes the Forzatura cell.
                    SetField(Of Short)(Me(dtF24_088.ForzaturaColumn), Value, dtF24_088.ForzaturaColumn.ColumnName)
                End If
            End Set
        End Property

        ''' <summary>
        ''' AggOmnibus is a free string column and takes any text without checks.
        ''' </summary>
        Public Property AggOmnibus() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.AggOmnibusColumn), dtF24_088.AggOmnibusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.AggOmnibusColumn), Value, dtF24_088.AggOmnibusColumn.ColumnName)
            End Set
        End Property

        Public Property Filler01() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler01Column), dtF24_088.Filler01Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler01Column), Value, dtF24_088.Filler01Column.ColumnName)
            End Set
        End Property

        Public Property Filler02() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler02Column), dtF24_088.Filler02Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler02Column), Value, dtF24_088.Filler02Column.ColumnName)
            End Set
        End Property

        Public Property Filler03() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler03Column), dtF24_088.Filler03Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler03Column), Value, dtF24_088.Filler03Column.ColumnName)
            End Set
        End Property

        Public Property Filler04() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler04Column), dtF24_088.Filler04Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler04Column), Value, dtF24_088.Filler04Column.ColumnName)
            End Set
        End Property

        Public Property Filler05() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler05Column), dtF24_088.Filler05Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler05Column), Value, dtF24_088.Filler05Column.ColumnName)
            End Set
        End Property

        Public Property Filler06() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler06Column), dtF24_088.Filler06Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler06Column), Value, dtF24_088.Filler06Column.ColumnName)
            End Set
        End Property

        Public Property Filler07() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler07Column), dtF24_088.Filler07Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler07Column), Value, dtF24_088.Filler07Column.ColumnName)
            End Set
        End Property

        Public Property Filler08() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler08Column), dtF24_088.Filler08Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler08Column), Value, dtF24_088.Filler08Column.ColumnName)
            End Set
        End Property

        Public Property Filler09() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Filler09Column), dtF24_088.Filler09Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Filler09Column), Value, dtF24_088.Filler09Column.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' TipoStampa and DisplaySt are free strings. Unlike Forzatura, their setters accept any
        ''' text, with no combo list applied.
        ''' </summary>
        Public Property TipoStampa() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.TipoStampaColumn), dtF24_088.TipoStampaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.TipoStampaColumn), Value, dtF24_088.TipoStampaColumn.ColumnName)
            End Set
        End Property

        Public Property DisplaySt() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.DisplayStColumn), dtF24_088.DisplayStColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.DisplayStColumn), Value, dtF24_088.DisplayStColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' ModVer is a Short like Forzatura, but its setter writes any value in the Short range
        ''' without a list check.
        ''' </summary>
        Public Property ModVer() As Short
            Get
                ' Read through the same GetFieldShort helper as Forzatura, so both Short columns
                ' convert their cell the same way.
                Return GetFieldShort(Of Short)(Me(dtF24_088.ModVerColumn), dtF24_088.ModVerColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(dtF24_088.ModVerColumn), Value, dtF24_088.ModVerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodAbi, CodCab and the code and position columns after them are typed String in these
        ''' accessors. Their text is handed to SetField as given, with no numeric parsing here.
        ''' </summary>
        Public Property CodAbi() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.CodAbiColumn), dtF24_088.CodAbiColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.CodAbiColumn), Value, dtF24_088.CodAbiColumn.ColumnName)
            End Set
        End Property

        Public Property CodCab() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.CodCabColumn), dtF24_088.CodCabColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.CodCabColumn), Value, dtF24_088.CodCabColumn.ColumnName)
            End Set
        End Property

        Public Property CodAzINPS() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.CodAzINPSColumn), dtF24_088.CodAzINPSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.CodAzINPSColumn), Value, dtF24_088.CodAzINPSColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' CodSede and SedeIna are separate columns, and each setter writes only its own cell.
        ''' </summary>
        Public Property CodSede() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.CodSedeColumn), dtF24_088.CodSedeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.CodSedeColumn), Value, dtF24_088.CodSedeColumn.ColumnName)
            End Set
        End Property

        Public Property SedeIna() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.SedeInaColumn), dtF24_088.SedeInaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.SedeInaColumn), Value, dtF24_088.SedeInaColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Pos1Ina and Pos2Ina are two independent columns. Setting one leaves the other unchanged.
        ''' </summary>
        Public Property Pos1Ina() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Pos1InaColumn), dtF24_088.Pos1InaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Pos1InaColumn), Value, dtF24_088.Pos1InaColumn.ColumnName)
            End Set
        End Property

        Public Property Pos2Ina() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.Pos2InaColumn), dtF24_088.Pos2InaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.Pos2InaColumn), Value, dtF24_088.Pos2InaColumn.ColumnName)
            End Set
        End Property

        Public Property Filler() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.FillerColumn), dtF24_088.FillerColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.FillerColumn), Value, dtF24_088.FillerColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' MatrInps is stored as text through the same path as the other string columns, with no
        ''' length or format check in the setter.
        ''' </summary>
        Public Property MatrInps() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.MatrInpsColumn), dtF24_088.MatrInpsColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.MatrInpsColumn), Value, dtF24_088.MatrInpsColumn.ColumnName)
            End Set
        End Property

        Public Property Filiale() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.FilialeColumn), dtF24_088.FilialeColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.FilialeColumn), Value, dtF24_088.FilialeColumn.ColumnName)
            End Set
        End Property

        Public Property FillerSim() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.FillerSimColumn), dtF24_088.FillerSimColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.FillerSimColumn), Value, dtF24_088.FillerSimColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Ricalc is typed String even though other flag-like columns in this row, such as
        ''' Forzatura, are Short. Assigning a number requires converting it to text first.
        ''' </summary>
        Public Property Ricalc() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.RicalcColumn), dtF24_088.RicalcColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                SetField(Of String)(Me(dtF24_088.RicalcColumn), Value, dtF24_088.RicalcColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' NoMessag is the third Short column. Like ModVer, its setter has no range or list check,
        ''' so any Short value is written.
        ''' </summary>
        Public Property NoMessag() As Short
            Get
                Return GetFieldShort(Of Short)(Me(dtF24_088.NoMessagColumn), dtF24_088.NoMessagColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                SetField(Of Short)(Me(dtF24_088.NoMessagColumn), Value, dtF24_088.NoMessagColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' A new column added to this region needs its own property, using the same dtF24_088
        ''' column object and column name in the getter and the setter.
        ''' </summary>
        Public Property PerCorr() As String
            Get
                Return GetFieldString(Of String)(Me(dtF24_088.PerCorrColumn), dtF24_088.PerCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                ' PerCorr's setter, like the other unchecked ones, gives the caller no sign of
                ' whether the stored value differs from what was passed.
                SetField(Of String)(Me(dtF24_088.PerCorrColumn), Value, dtF24_088.PerCorrColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
