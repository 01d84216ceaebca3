Option Strict Off
Option Explicit On

Partial Public Class dsTmpTraPF
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X801AnagraDataTable
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataTableBase
        Implements System.Collections.IEnumerable
        
        Public ReadOnly Property X801_DB7402023TCOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DB7402023TCO
            End Get
        End Property
        
        Public ReadOnly Property X801_FLAGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FLAG
            End Get
        End Property
        
        Public ReadOnly Property X801_ChiaveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Chiave
            End Get
        End Property
        
        Public ReadOnly Property X801_CodFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodFis
            End Get
        End Property
        
        Public ReadOnly Property X801_SubInsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SubIns
            End Get
        End Property
        
        Public ReadOnly Property X801_ImpDalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ImpDal
            End Get
        End Property
        
        Public ReadOnly Property X801_ImpAlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ImpAl
            End Get
        End Property
        
        Public ReadOnly Property X801_SimulazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Simulazione
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoDichColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoDich
            End Get
        End Property
        
        Public ReadOnly Property X801_CodAnaEvolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodAnaEvol
            End Get
        End Property
        
        Public ReadOnly Property X801_CognomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Cognome
            End Get
        End Property
        
        Public ReadOnly Property X801_NomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Nome
            End Get
        End Property
        
        Public ReadOnly Property X801_SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Sesso
            End Get
        End Property
        
        Public ReadOnly Property X801_DatNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatNas
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodCom
            End Get
        End Property
        
        Public ReadOnly Property X801_ComNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComNas
            End Get
        End Property
        
        Public ReadOnly Property X801_ProNasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProNas
            End Get
        End Property
        
        Public ReadOnly Property X801_ParIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ParIva
            End Get
        End Property
        
        Public ReadOnly Property X801_EveNatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_EveNat
            End Get
        End Property
        
        Public ReadOnly Property X801_DatVarResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatVarRes
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComRes
            End Get
        End Property
        
        Public ReadOnly Property X801_ComResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComRes
            End Get
        End Property
        
        Public ReadOnly Property X801_ProResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProRes
            End Get
        End Property
        
        Public ReadOnly Property X801_CapResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CapRes
            End Get
        End Property
        
        Public ReadOnly Property X801_IndResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndRes
            End Get
        End Property
        
        Public ReadOnly Property X801_FrazResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FrazRes
            End Get
        End Property
        
        Public ReadOnly Property X801_DomicilioNoResColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DomicilioNoRes
            End Get
        End Property
        
        Public ReadOnly Property X801_VediIstruzColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VediIstruz
            End Get
        End Property
        
        Public ReadOnly Property X801_VarCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarCiv
            End Get
        End Property
        
        Public ReadOnly Property X801_StaCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_StaCiv
            End Get
        End Property
        
        Public ReadOnly Property X801_DatVarCivColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_DatVarCiv
            End Get
        End Property
        
        Public ReadOnly Property X801_AccEredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_AccEred
            End Get
        End Property
        
        Public ReadOnly Property X801_LiqVolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_LiqVol
            End Get
        End Property
        
        Public ReadOnly Property X801_SatoLiqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_SatoLiq
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler01Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler01
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler02Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler02
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler03Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler03
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler04Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler04
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler05Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler05
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler06Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler06
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler07Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler07
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler08Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler08
            End Get
        End Property
        
        Public ReadOnly Property X801_VarTelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarTel
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler09Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler09
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler10Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler10
            End Get
        End Property
        
        Public ReadOnly Property X801_NumTelCelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NumTelCel
            End Get
        End Property
        
        Public ReadOnly Property X801_EMailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_EMail
            End Get
        End Property
        
        Public ReadOnly Property X801_BarVarFiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_BarVarFisc
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComFis
            End Get
        End Property
        
        Public ReadOnly Property X801_ComFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComFis
            End Get
        End Property
        
        Public ReadOnly Property X801_ProFisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProFis
            End Get
        End Property
        
        Public ReadOnly Property X801_CodRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodReg
            End Get
        End Property
        
        Public ReadOnly Property X801_FusioneComuniOldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FusioneComuniOld
            End Get
        End Property
        
        Public ReadOnly Property X801_BarVarFisc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_BarVarFisc2
            End Get
        End Property
        
        Public ReadOnly Property X801_CodComFis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodComFis2
            End Get
        End Property
        
        Public ReadOnly Property X801_ComFis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComFis2
            End Get
        End Property
        
        Public ReadOnly Property X801_ProFis2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ProFis2
            End Get
        End Property
        
        Public ReadOnly Property X801_FusioneComuniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FusioneComuni
            End Get
        End Property
        
        Public ReadOnly Property X801_FisEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_FisEst
            End Get
        End Property
        
        Public ReadOnly Property X801_StaEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_StaEst
            End Get
        End Property
        
        Public ReadOnly Property X801_CodEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodEst
            End Get
        End Property
        
        Public ReadOnly Property X801_StatoFedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_StatoFed
            End Get
        End Property
        
        Public ReadOnly Property X801_ComEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ComEst
            End Get
        End Property
        
        Public ReadOnly Property X801_IndEstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IndEst
            End Get
        End Property
        
        Public ReadOnly Property X801_BarCas1Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_BarCas1
            End Get
        End Property
        
        Public ReadOnly Property X801_BarCas2Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_BarCas2
            End Get
        End Property
        
        Public ReadOnly Property X801_NonResSchumiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_NonResSchumi
            End Get
        End Property
        
        Public ReadOnly Property X801_VarStuParColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_VarStuPar
            End Get
        End Property
        
        Public ReadOnly Property X801_ImprGiovMobColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_ImprGiovMob
            End Get
        End Property
        
        Public ReadOnly Property X801_RegimeForfettarioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_RegimeForfettario
            End Get
        End Property
        
        Public ReadOnly Property X801_TipoAppColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_TipoApp
            End Get
        End Property
        
        Public ReadOnly Property X801_CessAttColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CessAtt
            End Get
        End Property
        
        Public ReadOnly Property X801_CodEstContrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_CodEstContr
            End Get
        End Property
        
        Public ReadOnly Property X801_IntErroriContColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_IntErroriCont
            End Get
        End Property
        
        Public ReadOnly Property X801_Filler11Column() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Filler11
            End Get
        End Property
        
        Public ReadOnly Property X801_TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.dcX801_Telefono
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As X801AnagraRow
            Get
                Return CType(Me.Rows(index),X801AnagraRow)
            End Get
        End Property
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As X801AnagraDataTable = CType(MyBase.Clone,X801AnagraDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Public Function NewX801AnagraRow() As X801AnagraRow
            Return CType(Me.NewRow,X801AnagraRow)
        End Function
        
        Public Sub RemoveX801AnagraRow(ByVal row As X801AnagraRow)
            Me.Rows.Remove(row)
        End Sub
        
        Public Sub AddX801AnagraRow(ByVal row As X801AnagraRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New X801AnagraRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(X801AnagraRow)
        End Function
        
        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoCampoOrg")
            End Get
        End Property
        
        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenCampoOrg")
            End Get
        End Property
        
        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtLenDec")
            End Get
        End Property
        
        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return dc.ExtendedProperties("ExtTipoValidita")
            End Get
        End Property
        
        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 704
            End Get
        End Property
        
        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"),String)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.Diagnostics.DebuggerStepThrough()>  _
    Partial Public Class X801AnagraRow
        Inherits Global.System.Data.DataRow
        
        Private dtX801Anagra As X801AnagraDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.dtX801Anagra = CType(Me.Table,X801AnagraDataTable)
        End Sub
        
        Public Property X801_DB7402023TCO() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DB7402023TCOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_DB7402023TCOColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DB7402023TCOColumn) = Left(value, 0)
                End If
            End Set
        End Property
        
        Public Property X801_FLAG() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_FLAGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_FLAGColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_FLAGColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_Chiave() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ChiaveColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ChiaveColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ChiaveColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X801_CodFis() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodFisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodFisColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodFisColumn) = Left(value, 16)
                End If
            End Set
        End Property
        
        Public Property X801_SubIns() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SubInsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SubInsColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SubInsColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_ImpDal() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ImpDalColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_ImpDalColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ImpDalColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_ImpAl() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ImpAlColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_ImpAlColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ImpAlColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_Simulazione() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SimulazioneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Return False
                End Try
            End Get
            Set
                If (value = False) Then
                    Me(Me.dtX801Anagra.X801_SimulazioneColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SimulazioneColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_TipoDich() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_TipoDichColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_TipoDichColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_CodAnaEvol() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodAnaEvolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodAnaEvolColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodAnaEvolColumn) = Left(value, 12)
                End If
            End Set
        End Property
        
        Public Property X801_Cognome() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CognomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CognomeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CognomeColumn) = Left(value, 24)
                End If
            End Set
        End Property
        
        Public Property X801_Nome() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_NomeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_NomeColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_NomeColumn) = Left(value, 20)
                End If
            End Set
        End Property
        
        Public Property X801_Sesso() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_SessoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_SessoColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_SessoColumn) = Left(value, 1)
                End If
            End Set
        End Property
        
        Public Property X801_DatNas() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatNasColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatNasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatNasColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_CodCom() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_CodComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_CodComColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_CodComColumn) = Left(value, 4)
                End If
            End Set
        End Property
        
        Public Property X801_ComNas() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ComNasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ComNasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ComNasColumn) = Left(value, 28)
                End If
            End Set
        End Property
        
        Public Property X801_ProNas() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ProNasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ProNasColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ProNasColumn) = Left(value, 2)
                End If
            End Set
        End Property
        
        Public Property X801_ParIva() As String
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_ParIvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Return ""
                End Try
            End Get
            Set
                If (value = "") Then
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_ParIvaColumn) = Left(value, 11)
                End If
            End Set
        End Property
        
        Public Property X801_EveNat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_EveNatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX801Anagra.X801_EveNatColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_EveNatColumn) = value
                End If
            End Set
        End Property
        
        Public Property X801_DatVarRes() As Date
            Get
                Try 
                    Return CType(Me(Me.dtX801Anagra.X801_DatVarResColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set
                If (value = New Date(0)) Then
                    Me(Me.dtX801Anagra.X801_DatVarResColumn) = Global.System.Convert.DBNull
                Else
                    Me(Me.dtX801Anagra.X801_DatVarResColumn) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
