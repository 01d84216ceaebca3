' Strongly typed DataSet code: X804RFRow exposes each column of its table as a Decimal or Boolean
' property, and X807AC1DataTable builds a table named X807AC1 and binds its column fields by name.
' Each row property reaches its cell through a DataColumn taken from the row's dtX804RF table. A
' cell that can't be converted (DBNull, above all) reads back as the type's default, and writing
' that default stores DBNull. As a result, reads and writes treat zero, False and a missing value
' as a single state. On the table side, InitVars only gives usable fields once the columns it
' looks up are in the table's Columns collection.
Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X804RFRow
        Inherits Global.System.Data.DataRow
        
        Public Property X804_VarDimVal77() As Decimal
            Get
                Try 
                    ' Under Option Strict Off, CType from Object to Decimal goes through the VB
                    ' runtime conversion, so a cell holding another numeric type or a numeric
                    ' string converts as well; DBNull can't be converted and raises
                    ' InvalidCastException.
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal77Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Nothing as a Decimal is 0D, so a null cell and a stored zero read back the
                    ' same. Only InvalidCastException is caught, so an exception from the indexer
                    ' itself, such as a column from another table, still reaches the caller.
                    Return Nothing
                End Try
            End Get
            Set
                ' With a Decimal, value = Nothing compares against 0D, so this branch is taken for
                ' zero at any scale, e.g. both 0D and 0.00D.
                If (value = Nothing) Then
                    ' Convert.DBNull is DBNull.Value. Storing it leaves the cell null, so
                    ' DataRow.IsNull on this column returns True instead of the row holding a
                    ' zero.
                    Me(Me.dtX804RF.X804_VarDimVal77Column) = Global.System.Convert.DBNull
                Else
                    ' Any nonzero value, negative ones included, is boxed and stored as given.
                    Me(Me.dtX804RF.X804_VarDimVal77Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same null-as-zero rule as X804_VarDimVal77, on X804_VarDimVal79Column. For example,
        ''' writing 12.5D stores 12.5, while writing 0D stores DBNull, which reads back as 0D.
        ''' </summary>
        Public Property X804_VarDimVal79() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal79Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' A cell that fails conversion returns 0D here, exactly like a cell that holds
                    ' zero.
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal79Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal79Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal80Column. A caller can't tell through this property whether
        ''' the value was set to 0 or never set.
        ''' </summary>
        Public Property X804_VarDimVal80() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal80Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal80Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal80Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_RicVendPrestColumn. Writing -3D stores -3, because only zero is mapped
        ''' to DBNull.
        ''' </summary>
        Public Property X804_RicVendPrest() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_RicVendPrestColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_RicVendPrestColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_RicVendPrestColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_AltriRicProvColumn. Reading a row whose cell is DBNull gives 0D
        ''' without raising an error.
        ''' </summary>
        Public Property X804_AltriRicProv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_AltriRicProvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_AltriRicProvColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_AltriRicProvColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarAumVal68Column.
        ''' </summary>
        Public Property X804_VarAumVal68() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarAumVal68Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarAumVal68Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal68Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The Boolean property follows the same rule with False as the default. The getter returns
        ''' False for DBNull, and the setter stores DBNull for False, so through this property the
        ''' cell holds either True or DBNull, never a literal False.
        ''' </summary>
        Public Property X804_FlagCassa() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_FlagCassaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Nothing converted to Boolean is False, so a null or unconvertible cell reads
                    ' as False.
                    Return Nothing
                End Try
            End Get
            Set
                ' With a Boolean, value = Nothing is the same test as value = False, so writing
                ' False clears the cell to DBNull.
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_FlagCassaColumn) = Global.System.Convert.DBNull
                Else
                    ' Only True reaches this line.
                    Me(Me.dtX804RF.X804_FlagCassaColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal rule on X804_CompPosZ901Column. This property and the next three differ
        ''' only in which column they bind.
        ''' </summary>
        Public Property X804_CompPosZ901() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CompPosZ901Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_CompPosZ901Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CompPosZ901Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_CompPosZ902Column.
        ''' </summary>
        Public Property X804_CompPosZ902() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CompPosZ902Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_CompPosZ902Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CompPosZ902Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_CompPosZ903Column.
        ''' </summary>
        Public Property X804_CompPosZ903() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CompPosZ903Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_CompPosZ903Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CompPosZ903Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_CompPosZ904Column.
        ''' </summary>
        Public Property X804_CompPosZ904() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_CompPosZ904Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_CompPosZ904Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_CompPosZ904Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal81Column. For example, 0.01D is nonzero and is stored, while
        ''' 0.00D becomes DBNull.
        ''' </summary>
        Public Property X804_VarDimVal81() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal81Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal81Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal81Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal82Column.
        ''' </summary>
        Public Property X804_VarDimVal82() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal82Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal82Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal82Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_Filler10Column, which, like the other Filler properties below, reads
        ''' and writes like any other Decimal column here.
        ''' </summary>
        Public Property X804_Filler10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_Filler10Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler10Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_Filler11Column.
        ''' </summary>
        Public Property X804_Filler11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_Filler11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler11Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal85Column.
        ''' </summary>
        Public Property X804_VarDimVal85() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal85Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal85Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal85Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarAumVal67Column.
        ''' </summary>
        Public Property X804_VarAumVal67() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarAumVal67Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarAumVal67Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal67Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarAumVal69Column.
        ''' </summary>
        Public Property X804_VarAumVal69() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarAumVal69Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarAumVal69Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarAumVal69Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal29Column.
        ''' </summary>
        Public Property X804_VarDimVal29() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal29Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal29Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal29Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal86Column.
        ''' </summary>
        Public Property X804_VarDimVal86() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal86Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal86Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal86Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_VarDimVal89Column.
        ''' </summary>
        Public Property X804_VarDimVal89() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_VarDimVal89Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_VarDimVal89Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_VarDimVal89Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_PlusvDedCessAzColumn. Summing this property over many rows counts null
        ''' cells as zero, since each one reads as 0D.
        ''' </summary>
        Public Property X804_PlusvDedCessAz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_PlusvDedCessAzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_PlusvDedCessAzColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_PlusvDedCessAzColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_Filler14Column.
        ''' </summary>
        Public Property X804_Filler14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_Filler14Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler14Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_Filler15Column.
        ''' </summary>
        Public Property X804_Filler15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_Filler15Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler15Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule on X804_Filler16Column, the last property of the row class.
        ''' </summary>
        Public Property X804_Filler16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX804RF.X804_Filler16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return Nothing
                End Try
            End Get
            Set
                If (value = Nothing) Then
                    Me(Me.dtX804RF.X804_Filler16Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX804RF.X804_Filler16Column) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X807AC1DataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The parameterless constructor creates the table under the fixed name X807AC1. It calls
        ''' InitClass before setting the two base properties, so NomeDatabase ends as an empty
        ''' string and OrdineAggiornamento as 0, whatever InitClass did.
        ''' </summary>
        Friend Sub New()
            MyBase.New("X807AC1")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' This constructor copies only the given table's TableName. It doesn't call InitClass or
        ''' InitVars and doesn't copy columns or rows, so the new table starts with no columns from
        ''' the source.
        ''' </summary>
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' The argument is dereferenced before the base constructor runs, so passing Nothing
            ' raises NullReferenceException here.
            MyBase.New(table.TableName)
            ' Both constructors set these two base properties to the same values.
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        ''' <summary>
        ''' InitVars rebinds each dc field by looking up its column by name in MyBase.Columns. The
        ''' string indexer of DataColumnCollection returns Nothing for an absent name, so a missing
        ''' column leaves its field Nothing without an error here, and any later use of that field
        ''' fails at that point. Call InitVars after the columns have been added.
        ''' </summary>
        Friend Sub InitVars()
            ' Each lookup is independent of the others, so the order of these assignments has no
            ' effect on the result.
            Me.dcX807_DB7402023TCO = MyBase.Columns("X807_DB7402023TCO")
            Me.dcX807_FLAG = MyBase.Columns("X807_FLAG")
            Me.dcX807_Chiave = MyBase.Columns("X807_Chiave")
            Me.dcX807_CodFis = MyBase.Columns("X807_CodFis")
            Me.dcX807_SubIns = MyBase.Columns("X807_SubIns")
            Me.dcX807_ImpDal = MyBase.Columns("X807_ImpDal")
            Me.dcX807_ImpAl = MyBase.Columns("X807_ImpAl")
            Me.dcX807_Simulazione = MyBase.Columns("X807_Simulazione")
            Me.dcX807_TipoDich = MyBase.Columns("X807_TipoDich")
            Me.dcX807_CodFisC = MyBase.Columns("X807_CodFisC")
            Me.dcX807_Denominazione = MyBase.Columns("X807_Denominazione")
            ' The AC2 and AC3 fields are bound exactly like the rest; each name string has to
            ' match its column's ColumnName.
            Me.dcX807_AC2_CodCom = MyBase.Columns("X807_AC2_CodCom")
            Me.dcX807_AC2_FlagLoc = MyBase.Columns("X807_AC2_FlagLoc")
            Me.dcX807_AC2_Comune = MyBase.Columns("X807_AC2_Comune")
            Me.dcX807_AC2_TerUrb = MyBase.Columns("X807_AC2_TerUrb")
            Me.dcX807_AC2_UrbCom = MyBase.Columns("X807_AC2_UrbCom")
            Me.dcX807_AC2_Foglio = MyBase.Columns("X807_AC2_Foglio")
            Me.dcX807_AC2_PartC1 = MyBase.Columns("X807_AC2_PartC1")
            Me.dcX807_AC2_PartC2 = MyBase.Columns("X807_AC2_PartC2")
            Me.dcX807_AC2_SubAlt = MyBase.Columns("X807_AC2_SubAlt")
            Me.dcX807_AC3_AccData = MyBase.Columns("X807_AC3_AccData")
            Me.dcX807_AC3_AccNum = MyBase.Columns("X807_AC3_AccNum")
            Me.dcX807_AC3_AccCodPro = MyBase.Columns("X807_AC3_AccCodPro")
            ' This is the last field bound. A column added to the table later has no field here,
            ' so it needs its own line for the field to be set.
            Me.dcX807_AC3_AccDesPro = MyBase.Columns("X807_AC3_AccDesPro")
        End Sub
        
    End Class
    
End Class
