' Adds string properties to the _IMP_088Row row class nested in the dsTraIMP_Dichiarazione
' dataset, one for each column of dtIMP_088. Each getter looks up the row's current cell value
' with the column object and passes it, with that column's name, to the inherited GetFieldString.
' Each setter passes the current cell value, the new value and the column name to the inherited
' SetField. The row class holds no state of its own here, so conversion and storage happen inside
' those inherited helpers. The columns form two date/time pairs, then checklist slots of four
' columns each, numbered from Altro01.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTraIMP_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IMP_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        ''' <summary>
        ''' Date and time are kept in two separate string columns, Var_DataUnico and Var_OraUnico,
        ''' so a caller that needs a single point in time must read both and join them. The property
        ''' does no parsing or validation of its own.
        ''' </summary>
        Public Property Var_DataUnico() As String
            Get
                ' The same dtIMP_088 column object is used twice: once as the key into the row for
                ' the current value and once for its ColumnName. This keeps the value and the name
                ' given to GetFieldString on the same column.
                Return Me.GetFieldString(Me(dtIMP_088.Var_DataUnicoColumn), dtIMP_088.Var_DataUnicoColumn.ColumnName)
            End Get
            Set(Value As String)
                ' Writes go through the inherited SetField, not a direct indexer assignment. The
                ' current cell value comes first, the new value second and the column name last;
                ' keep that argument order when adding columns.
                Me.SetField(Me(dtIMP_088.Var_DataUnicoColumn), Value, dtIMP_088.Var_DataUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Time part of the Unico pair. Both halves are plain strings, so nothing in this class
        ''' checks that they agree in format.
        ''' </summary>
        Public Property Var_OraUnico() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_OraUnicoColumn), dtIMP_088.Var_OraUnicoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.Var_OraUnicoColumn), Value, dtIMP_088.Var_OraUnicoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Second date/time pair, shaped like the Unico pair but bound to the Irap columns. When
        ''' copying a property for a new column, change the column in all four places, two in the
        ''' getter and two in the setter. Otherwise, for example, the value read from
        ''' Var_DataIrapColumn could be reported under Var_OraIrapColumn's name.
        ''' </summary>
        Public Property Var_DataIrap() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_DataIrapColumn), dtIMP_088.Var_DataIrapColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.Var_DataIrapColumn), Value, dtIMP_088.Var_DataIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Time half of the Irap pair, mapped exactly like Var_OraUnico but on its own column.
        ''' </summary>
        Public Property Var_OraIrap() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.Var_OraIrapColumn), dtIMP_088.Var_OraIrapColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.Var_OraIrapColumn), Value, dtIMP_088.Var_OraIrapColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Each checklist slot NN has four string columns: Cod, Dex, Yes and No. Yes and No are
        ''' separate columns, not one flag, so nothing here stops both or neither from being set.
        ''' Any rule about that must be enforced by the caller.
        ''' </summary>
        Public Property ChkLst_Altro01Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro01CodColumn), dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro01CodColumn), Value, dtIMP_088.ChkLst_Altro01CodColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Companion column to Altro01Cod in the same slot. It is stored and read independently, so
        ''' changing one never updates the other.
        ''' </summary>
        Public Property ChkLst_Altro01Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro01DexColumn), dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro01DexColumn), Value, dtIMP_088.ChkLst_Altro01DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Like every property here it is typed String, so the checked state is kept as text. What
        ''' a null cell yields on read is decided by GetFieldString, not by this getter.
        ''' </summary>
        Public Property ChkLst_Altro01Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro01YesColumn), dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro01YesColumn), Value, dtIMP_088.ChkLst_Altro01YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Opposite answer column for slot 01. Setting it does not clear ChkLst_Altro01Yes, because
        ''' each setter touches only its own column.
        ''' </summary>
        Public Property ChkLst_Altro01No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro01NoColumn), dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro01NoColumn), Value, dtIMP_088.ChkLst_Altro01NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 02 repeats the slot 01 layout column for column. The slot number appears only in
        ''' the property and column names, so code reaches a slot by name, not by index.
        ''' </summary>
        Public Property ChkLst_Altro02Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro02CodColumn), dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro02CodColumn), Value, dtIMP_088.ChkLst_Altro02CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro02Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro02DexColumn), dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro02DexColumn), Value, dtIMP_088.ChkLst_Altro02DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Same rule as slot 01: the Yes and No columns of slot 02 are written separately, so a
        ''' caller that switches the answer must write both.
        ''' </summary>
        Public Property ChkLst_Altro02Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro02YesColumn), dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro02YesColumn), Value, dtIMP_088.ChkLst_Altro02YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro02No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro02NoColumn), dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro02NoColumn), Value, dtIMP_088.ChkLst_Altro02NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 03 begins here with its Cod column and follows the same four-column pattern.
        ''' </summary>
        Public Property ChkLst_Altro03Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro03CodColumn), dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro03CodColumn), Value, dtIMP_088.ChkLst_Altro03CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro03Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro03DexColumn), dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro03DexColumn), Value, dtIMP_088.ChkLst_Altro03DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Yes column of slot 03, read and written through the same inherited helpers as every
        ''' other column in this class.
        ''' </summary>
        Public Property ChkLst_Altro03Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro03YesColumn), dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro03YesColumn), Value, dtIMP_088.ChkLst_Altro03YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro03No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro03NoColumn), dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro03NoColumn), Value, dtIMP_088.ChkLst_Altro03NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 04 begins here. Its four properties differ from slot 03 only in the dtIMP_088
        ''' column they pass.
        ''' </summary>
        Public Property ChkLst_Altro04Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro04CodColumn), dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro04CodColumn), Value, dtIMP_088.ChkLst_Altro04CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro04Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro04DexColumn), dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro04DexColumn), Value, dtIMP_088.ChkLst_Altro04DexColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' The slot 04 answer columns keep the separate Yes/No layout, with no check between them.
        ''' </summary>
        Public Property ChkLst_Altro04Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro04YesColumn), dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro04YesColumn), Value, dtIMP_088.ChkLst_Altro04YesColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro04No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro04NoColumn), dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro04NoColumn), Value, dtIMP_088.ChkLst_Altro04NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 05 begins here with its Cod column, mapped like the other Cod columns.
        ''' </summary>
        Public Property ChkLst_Altro05Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro05CodColumn), dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro05CodColumn), Value, dtIMP_088.ChkLst_Altro05CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro05Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro05DexColumn), dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro05DexColumn), Value, dtIMP_088.ChkLst_Altro05DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro05Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro05YesColumn), dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro05YesColumn), Value, dtIMP_088.ChkLst_Altro05YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No column of slot 05. As in the other slots, writing it leaves the matching Yes column
        ''' as it was.
        ''' </summary>
        Public Property ChkLst_Altro05No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro05NoColumn), dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro05NoColumn), Value, dtIMP_088.ChkLst_Altro05NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 06 begins here and uses the same Cod, Dex, Yes, No sequence.
        ''' </summary>
        Public Property ChkLst_Altro06Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro06CodColumn), dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro06CodColumn), Value, dtIMP_088.ChkLst_Altro06CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro06Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro06DexColumn), dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro06DexColumn), Value, dtIMP_088.ChkLst_Altro06DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro06Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro06YesColumn), dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro06YesColumn), Value, dtIMP_088.ChkLst_Altro06YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Last column of slot 06. The getter and setter both use ChkLst_Altro06NoColumn as key and
        ''' as name source.
        ''' </summary>
        Public Property ChkLst_Altro06No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro06NoColumn), dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro06NoColumn), Value, dtIMP_088.ChkLst_Altro06NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 07 begins here, again with Cod, Dex, Yes and No columns mapped one to one.
        ''' </summary>
        Public Property ChkLst_Altro07Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro07CodColumn), dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro07CodColumn), Value, dtIMP_088.ChkLst_Altro07CodColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro07Dex() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro07DexColumn), dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro07DexColumn), Value, dtIMP_088.ChkLst_Altro07DexColumn.ColumnName)
            End Set
        End Property
        Public Property ChkLst_Altro07Yes() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro07YesColumn), dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro07YesColumn), Value, dtIMP_088.ChkLst_Altro07YesColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' No column of slot 07, kept apart from ChkLst_Altro07Yes like in every earlier slot.
        ''' </summary>
        Public Property ChkLst_Altro07No() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro07NoColumn), dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro07NoColumn), Value, dtIMP_088.ChkLst_Altro07NoColumn.ColumnName)
            End Set
        End Property
        ''' <summary>
        ''' Slot 08 begins with its Cod column, mapped the same way as the Cod columns of slots 01
        ''' to 07.
        ''' </summary>
        Public Property ChkLst_Altro08Cod() As String
            Get
                Return Me.GetFieldString(Me(dtIMP_088.ChkLst_Altro08CodColumn), dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)
            End Get
            Set(Value As String)
                Me.SetField(Me(dtIMP_088.ChkLst_Altro08CodColumn), Value, dtIMP_088.ChkLst_Altro08CodColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
