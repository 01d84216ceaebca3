Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X810ECRow
        Inherits System.Data.DataRow
        
        Public Property X810_EC10_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC10_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC10_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC10_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC11_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC11_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC11_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC11_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC11_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC11_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC11_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC11_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC11_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC11_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC11_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC11_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC11_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC11_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC11_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC11_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC13_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC13_BarColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX810EC.X810_EC13_BarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC13_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC14_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC14_BarColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX810EC.X810_EC14_BarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC14_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC15_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC15_BarColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX810EC.X810_EC15_BarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC15_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC16_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC16_BarColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX810EC.X810_EC16_BarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC16_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC17_Bar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC17_BarColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Boolean)
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX810EC.X810_EC17_BarColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC17_BarColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC13_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC13_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC13_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC13_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC13_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC13_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC13_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC13_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC13_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC13_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC13_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC13_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC13_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC13_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC13_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC13_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC14_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC14_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC14_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC14_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC14_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC14_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC14_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC14_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC14_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC14_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC14_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC14_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC14_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC14_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC14_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC14_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC15_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC15_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC15_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC15_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC15_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC15_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC15_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC15_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC15_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC15_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC15_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC15_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC15_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC15_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC15_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC15_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC16_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC16_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC16_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC16_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC16_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC16_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC16_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC16_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC16_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC16_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC16_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC16_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC16_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC16_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC16_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC16_ValFisColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC17_EccPreg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC17_EccPregColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC17_EccPregColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC17_EccPregColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC17_Dec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC17_DecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC17_DecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC17_DecColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC17_Man() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC17_ManColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC17_ManColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC17_ManColumn) = value
                End If
            End Set
        End Property
        
        Public Property X810_EC17_ValFis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX810EC.X810_EC17_ValFisColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(Nothing,Decimal)
                End Try
            End Get
            Set
                If (value = 0) Then
                    Me(Me.dtX810EC.X810_EC17_ValFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX810EC.X810_EC17_ValFisColumn) = value
                End If
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X813AccDataTable
        Inherits Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Private dcX813_DB7402023TCO As System.Data.DataColumn
        
        Private dcX813_FLAG As System.Data.DataColumn
        
        Private dcX813_Chiave As System.Data.DataColumn
        
        Private dcX813_CodFis As System.Data.DataColumn
        
        Private dcX813_SubIns As System.Data.DataColumn
        
        Private dcX813_ImpDal As System.Data.DataColumn
        
        Private dcX813_ImpAl As System.Data.DataColumn
        
        Private dcX813_Simulazione As System.Data.DataColumn
        
        Private dcX813_TipoDich As System.Data.DataColumn
        
        Private dcX813_TraAcc As System.Data.DataColumn
        
        Private dcX813_TraCre As System.Data.DataColumn
        
        Private dcX813_RN_IAcc As System.Data.DataColumn
        
        Private dcX813_RN_IIAcc As System.Data.DataColumn
        
        Private dcX813_N37 As System.Data.DataColumn
        
        Private dcX813_V11DovutoDaPF As System.Data.DataColumn
        
        Private dcX813_V11VersatodaF24 As System.Data.DataColumn
        
        Private dcX813_V13 As System.Data.DataColumn
        
        Private dcX813_LC1_IAcc As System.Data.DataColumn
        
        Private dcX813_LC1_IIAcc As System.Data.DataColumn
        
        Private dcX813_LC1_c5 As System.Data.DataColumn
        
        Private dcX813_Filler03 As System.Data.DataColumn
        
        Private dcX813_Filler04 As System.Data.DataColumn
        
        Private dcX813_Filler05 As System.Data.DataColumn
        
        Private dcX813_Filler06 As System.Data.DataColumn
        
        Private dcX813_Filler07 As System.Data.DataColumn
        
        Private dcX813_Filler08 As System.Data.DataColumn
        
        Private dcX813_IVS_Old_IRata As System.Data.DataColumn
        
        Private dcX813_IVS_Old_IIRata As System.Data.DataColumn
        
        Private dcX813_CredAnnoPrecF24 As System.Data.DataColumn
        
        Private dcX813_Old_CrePrecComp As System.Data.DataColumn
        
        Private dcX813_CLP_R1_IAcc As System.Data.DataColumn
        
        Private dcX813_CLP_R1_IIAcc As System.Data.DataColumn
        
        Private dcX813_EccVerF24 As System.Data.DataColumn
        
        Private dcX813_IAcc_LM As System.Data.DataColumn
        
        Private dcX813_IIAcc_LM As System.Data.DataColumn
        
        Private dcX813_LM44 As System.Data.DataColumn
        
        Private dcX813_Q49IAccdovuto As System.Data.DataColumn
        
        Private dcX813_Q49IIAccdovuto As System.Data.DataColumn
        
        Private dcX813_Q49EccF24 As System.Data.DataColumn
        
        Private dcX813_M18IAccDov As System.Data.DataColumn
        
        Private dcX813_M18IIAccDov As System.Data.DataColumn
        
        Private dcX813_M18c3 As System.Data.DataColumn
        
        Private dcX813_W6IAccDov As System.Data.DataColumn
        
        Private dcX813_W6IIAccDov As System.Data.DataColumn
        
        Private dcX813_W6EccComF24 As System.Data.DataColumn
        
        Private dcX813_W7IAccDov As System.Data.DataColumn
        
        Private dcX813_W7IIAccDov As System.Data.DataColumn
        
        Private dcX813_W7EccComF24 As System.Data.DataColumn
        
        Private dcX813_V5 As System.Data.DataColumn
        
        Private dcX813_CR7DiCui As System.Data.DataColumn
        
        Private dcX813_CR9DiCui As System.Data.DataColumn
        
        Private dcX813_CR12DiCuiF24 As System.Data.DataColumn
        
        Private dcX813_Filler01 As System.Data.DataColumn
        
        Private dcX813_CR16DiCui As System.Data.DataColumn
        
        Private dcX813_CR17DiCui As System.Data.DataColumn
        
        Private dcX813_CR30DiCui As System.Data.DataColumn
        
        Private dcX813_CompF24RT As System.Data.DataColumn
        
        Private dcX813_CreIvsUti As System.Data.DataColumn
        
        Private dcX813_CreIvsF24 As System.Data.DataColumn
        
        Private dcX813_Filler02 As System.Data.DataColumn
        
        Private dcX813_CR31DiCui As System.Data.DataColumn
        
        Private dcX813_M32IAccDov As System.Data.DataColumn
        
        Private dcX813_M32IIAccDov As System.Data.DataColumn
        
        Private dcX813_M32c4 As System.Data.DataColumn
        
        Private dcX813_X58CreImpF24 As System.Data.DataColumn
        
        Private dcX813_CR13DiCuiF24 As System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X813Acc")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
    End Class
    
End Class
