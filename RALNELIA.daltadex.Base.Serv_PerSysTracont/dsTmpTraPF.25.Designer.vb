Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X815LMRow
        Inherits System.Data.DataRow
        
        Public Property X815_S378 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_S378Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_S378Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S378Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler01 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler01Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler01Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler01Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_S381 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_S381Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_S381Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_S381Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM22c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM22c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM23c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM23c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM24c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM24c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM24c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM24c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM25c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM25c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM25c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM25c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM26c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM26c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM26c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM27c4 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM27c4Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM27c4Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c4Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM22c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM22c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM22c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM22c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM23c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM23c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM23c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM23c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM24c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM24c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM24c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM24c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM25c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM25c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM25c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM25c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM26c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM26c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM26c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM26c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM27c4_2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM27c4_2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM27c4_2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM27c4_2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c12_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c12_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c12_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c12_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c13_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c13_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c13_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c13_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM2 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM2Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM2Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM2Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler03 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler03Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler03Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler03Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler04 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler04Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler04Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler04Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler05 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler05Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler05Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_Filler06 As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_Filler06Column),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_Filler06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_Filler06Column) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c14_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c14_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c14_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c14_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c15_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c15_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c15_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c15_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c16_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c16_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c16_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c16_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c17_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c17_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c17_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c17_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c18_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c18_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c18_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c18_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c19_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c19_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c19_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c19_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c20_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c20_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c20_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c20_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c21_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c21_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c21_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c21_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c22_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c22_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c22_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c22_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X815_LM40c23_Man As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX815LM.X815_LM40c23_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return 0
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX815LM.X815_LM40c23_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX815LM.X815_LM40c23_ManColumn) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X817RXDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcX817_DB7402023TCO As System.Data.DataColumn
        
        Private dcX817_FLAG As System.Data.DataColumn
        
        Private dcX817_Chiave As System.Data.DataColumn
        
        Private dcX817_CodFis As System.Data.DataColumn
        
        Private dcX817_SubIns As System.Data.DataColumn
        
        Private dcX817_ImpDal As System.Data.DataColumn
        
        Private dcX817_ImpAl As System.Data.DataColumn
        
        Private dcX817_Simulazione As System.Data.DataColumn
        
        Private dcX817_TipoDich As System.Data.DataColumn
        
        Private dcX817_CompVO As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X817RX")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub InitVars()
            Me.dcX817_DB7402023TCO = Me.Columns("X817_DB7402023TCO")
            Me.dcX817_FLAG = Me.Columns("X817_FLAG")
            Me.dcX817_Chiave = Me.Columns("X817_Chiave")
            Me.dcX817_CodFis = Me.Columns("X817_CodFis")
            Me.dcX817_SubIns = Me.Columns("X817_SubIns")
            Me.dcX817_ImpDal = Me.Columns("X817_ImpDal")
            Me.dcX817_ImpAl = Me.Columns("X817_ImpAl")
            Me.dcX817_Simulazione = Me.Columns("X817_Simulazione")
            Me.dcX817_TipoDich = Me.Columns("X817_TipoDich")
            Me.dcX817_CompVO = Me.Columns("X817_CompVO")
        End Sub
        
    End Class
    
End Class
