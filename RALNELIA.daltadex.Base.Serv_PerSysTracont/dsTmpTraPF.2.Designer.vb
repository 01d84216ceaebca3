Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow
        
        Public Property X801_BarVarFisc2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_BarVarFisc2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_BarVarFisc2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_BarVarFisc2Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodComFis2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComFis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComFis2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComFis2Column) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X801_ComFis2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComFis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComFis2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComFis2Column) = Left(value, 28)
                End If
            End Set
        End Property
        
        Public Property X801_ProFis2() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProFis2Column),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProFis2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProFis2Column) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X801_FusioneComuni() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_FusioneComuniColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_FusioneComuniColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FusioneComuniColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X801_FisEst() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_FisEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_FisEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FisEstColumn) = Left(value, 20)
                End If
            End Set
        End Property
        
        Public Property X801_StaEst() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_StaEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_StaEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_StaEstColumn) = Left(value, 24)
                End If
            End Set
        End Property
        
        Public Property X801_CodEst() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodEstColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X801_StatoFed() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_StatoFedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_StatoFedColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_StatoFedColumn) = Left(value, 36)
                End If
            End Set
        End Property
        
        Public Property X801_ComEst() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComEstColumn) = Left(value, 21)
                End If
            End Set
        End Property
        
        Public Property X801_IndEst() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IndEstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_IndEstColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IndEstColumn) = Left(value, 35)
                End If
            End Set
        End Property
        
        Public Property X801_BarCas1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_BarCas1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_BarCas1Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_BarCas1Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_BarCas2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_BarCas2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_BarCas2Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_BarCas2Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_NonResSchumi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NonResSchumiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_NonResSchumiColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NonResSchumiColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_VarStuPar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_VarStuParColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_VarStuParColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_VarStuParColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_ImprGiovMob() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ImprGiovMobColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_ImprGiovMobColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ImprGiovMobColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_RegimeForfettario() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_RegimeForfettarioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_RegimeForfettarioColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_RegimeForfettarioColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_TipoApp() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoAppColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_TipoAppColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoAppColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_CessAtt() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CessAttColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CessAttColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CessAttColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_CodEstContr() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodEstContrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodEstContrColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodEstContrColumn) = Left(value, 3)
                End If
            End Set
        End Property
        
        Public Property X801_IntErroriCont() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_IntErroriContColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_IntErroriContColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_IntErroriContColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_Filler11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_Filler11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return false
                End Try
            End Get
            Set
                If (value = false) Then
                    Me(Me.dtX801Anagra.X801_Filler11Column) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_Filler11Column) = value
                End If
            End Set
        End Property
        
        Public Property X801_Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_TelefonoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TelefonoColumn) = Left(value, 14)
                End If
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X802REDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements Global.System.Collections.IEnumerable
        
        Private dcX802_DB7402023TCO As Global.System.Data.DataColumn
        
        Private dcX802_FLAG As Global.System.Data.DataColumn
        
        Private dcX802_Chiave As Global.System.Data.DataColumn
        
        Private dcX802_CodFis As Global.System.Data.DataColumn
        
        Private dcX802_SubIns As Global.System.Data.DataColumn
        
        Private dcX802_ImpDal As Global.System.Data.DataColumn
        
        Private dcX802_ImpAl As Global.System.Data.DataColumn
        
        Private dcX802_Simulazione As Global.System.Data.DataColumn
        
        Private dcX802_TipoDich As Global.System.Data.DataColumn
        
        Private dcX802_RipCodif As Global.System.Data.DataColumn
        
        Private dcX802_E1DesAt As Global.System.Data.DataColumn
        
        Private dcX802_E1Codif As Global.System.Data.DataColumn
        
        Private dcX802_TraStudi As Global.System.Data.DataColumn
        
        Private dcX802_E1CauseStu As Global.System.Data.DataColumn
        
        Private dcX802_VarAttE As Global.System.Data.DataColumn
        
        Private dcX802_CodComAt As Global.System.Data.DataColumn
        
        Private dcX802_ComAt As Global.System.Data.DataColumn
        
        Private dcX802_IndAt As Global.System.Data.DataColumn
        
        Private dcX802_CapAt As Global.System.Data.DataColumn
        
        Private dcX802_ProAt As Global.System.Data.DataColumn
        
        Private dcX802_DatCessAtt As Global.System.Data.DataColumn
        
        Private dcX802_ContrMin As Global.System.Data.DataColumn
        
        Private dcX802_E2Red As Global.System.Data.DataColumn
        
        Private dcX802_E2 As Global.System.Data.DataColumn
        
        Private dcX802_E3 As Global.System.Data.DataColumn
        
        Private dcX802_E4 As Global.System.Data.DataColumn
        
        Private dcX802_E5Altro As Global.System.Data.DataColumn
        
        Private dcX802_E7QuoteAmm As Global.System.Data.DataColumn
        
        Private dcX802_Filler01 As Global.System.Data.DataColumn
        
        Private dcX802_Filler02 As Global.System.Data.DataColumn
        
        Private dcX802_E7Magg As Global.System.Data.DataColumn
        
        Private dcX802_E7Magg_29 As Global.System.Data.DataColumn
        
        Private dcX802_E8Oneri As Global.System.Data.DataColumn
        
        Private dcX802_E8Magg As Global.System.Data.DataColumn
        
        Private dcX802_E8Magg_29 As Global.System.Data.DataColumn
        
        Private dcX802_E9 As Global.System.Data.DataColumn
        
        Private dcX802_E10AltreSpe As Global.System.Data.DataColumn
        
        Private dcX802_E10DiCuiBeni As Global.System.Data.DataColumn
        
        Private dcX802_E11 As Global.System.Data.DataColumn
        
        Private dcX802_E11CoCoCo As Global.System.Data.DataColumn
        
        Private dcX802_Filler08 As Global.System.Data.DataColumn
        
        Private dcX802_E12 As Global.System.Data.DataColumn
        
        Private dcX802_Filler09 As Global.System.Data.DataColumn
        
        Private dcX802_E13 As Global.System.Data.DataColumn
        
        Private dcX802_E14 As Global.System.Data.DataColumn
        
        Private dcX802_E15Altre As Global.System.Data.DataColumn
        
        Private dcX802_E15SpeseAdd As Global.System.Data.DataColumn
        
        Private dcX802_E16DiCui As Global.System.Data.DataColumn
        
        Private dcX802_E16Altre As Global.System.Data.DataColumn
        
        Private dcX802_E17DiCui As Global.System.Data.DataColumn
        
        Private dcX802_E17AltreSpeForm As Global.System.Data.DataColumn
        
        Private dcX802_E17Altre As Global.System.Data.DataColumn
        
        Private dcX802_E18 As Global.System.Data.DataColumn
        
        Private dcX802_E19Div As Global.System.Data.DataColumn
        
        Private dcX802_Filler03 As Global.System.Data.DataColumn
        
        Private dcX802_E19Costi As Global.System.Data.DataColumn
        
        Private dcX802_E19Altri As Global.System.Data.DataColumn
        
        Private dcX802_E19c3 As Global.System.Data.DataColumn
        
        Private dcX802_E26 As Global.System.Data.DataColumn
        
        Private dcX802_C_TipoTras As Global.System.Data.DataColumn
        
        Private dcX802_C_GGCalc_17 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGPeriodo_17 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGCalc_18 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGPeriodo_18 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGCalc_19 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGPeriodo_19 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGCalc_20 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGPeriodo_20 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGCalc_21 As Global.System.Data.DataColumn
        
        Private dcX802_C_GGPeriodo_21 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_17 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_18 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_19 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_20 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_21 As Global.System.Data.DataColumn
        
        Private dcX802_C_Cos5_22 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_17 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_18 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_19 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_20 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_21 As Global.System.Data.DataColumn
        
        Private dcX802_C_Spe5_22 As Global.System.Data.DataColumn
        
        Private dcX802_S25_c1Num As Global.System.Data.DataColumn
        
        Private dcX802_S25_c2Imp As Global.System.Data.DataColumn
        
        Private dcX802_S25_c3Num As Global.System.Data.DataColumn
        
        Private dcX802_S25_c4Imp As Global.System.Data.DataColumn
        
        Private dcX802_S26_c1Num As Global.System.Data.DataColumn
        
        Private dcX802_S26_c2Imp As Global.System.Data.DataColumn
        
        Private dcX802_S26_c3Num As Global.System.Data.DataColumn
        
        Private dcX802_S26_c4Imp As Global.System.Data.DataColumn
        
        Private dcX802_Filler04 As Global.System.Data.DataColumn
        
        Private dcX802_Filler05 As Global.System.Data.DataColumn
        
        Private dcX802_EsenteIva As Global.System.Data.DataColumn
        
        Private dcX802_VolAff As Global.System.Data.DataColumn
        
        Private dcX802_AltreOp As Global.System.Data.DataColumn
        
        Private dcX802_G17_StudiB As Global.System.Data.DataColumn
        
        Private dcX802_Iva As Global.System.Data.DataColumn
        
        Private dcX802_SplitPayment As Global.System.Data.DataColumn
        
        Private dcX802_IvaDiCuiAnniPrec As Global.System.Data.DataColumn
        
        Private dcX802_IvaDiCuiAnnoCorr As Global.System.Data.DataColumn
        
        Private dcX802_G19_StudiC As Global.System.Data.DataColumn
        
        Private dcX802_AltraIva As Global.System.Data.DataColumn
        
        Private dcX802_Filler06 As Global.System.Data.DataColumn
        
        Private dcX802_H_ValBeniStr As Global.System.Data.DataColumn
        
        Private dcX802_Filler07 As Global.System.Data.DataColumn
        
        Friend Sub New()
            MyBase.New("X802RE")
            Me.InitClass
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New(table.TableName)
            Me.NomeDatabase = ""
            Me.OrdineAggiornamento = 0
        End Sub
        
    End Class
    
End Class
