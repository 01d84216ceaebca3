Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits DataSetBase


#Region "Classe X817RXDataTable "
    Partial Public Class X817RXDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private Sub InitClass()
            dcX817_DB7402023TCO = New DataColumn("X817_DB7402023TCO", GetType(String), Nothing, MappingType.Element)
            dcX817_DB7402023TCO.ExtendedProperties.Add("ExtTipoCampoOrg", 0)
            dcX817_DB7402023TCO.ExtendedProperties.Add("ExtLenCampoOrg", 0)
            dcX817_DB7402023TCO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_DB7402023TCO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_DB7402023TCO.ExtendedProperties.Add("ExtDescrizioneOrg", "QUADRO RX (Contabilita')")
            Me.Columns.Add(dcX817_DB7402023TCO)
            dcX817_FLAG = New DataColumn("X817_FLAG", GetType(String), Nothing, MappingType.Element)
            dcX817_FLAG.MaxLength = 1
            dcX817_FLAG.ExtendedProperties.Add("ExtTipoCampoOrg", 1)
            dcX817_FLAG.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_FLAG.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_FLAG.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_FLAG.ExtendedProperties.Add("ExtDescrizioneOrg", "Identificatore Record")
            Me.Columns.Add(dcX817_FLAG)
            dcX817_Chiave = New DataColumn("X817_Chiave", GetType(String), Nothing, MappingType.Element)
            dcX817_Chiave.MaxLength = 2
            dcX817_Chiave.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Chiave.ExtendedProperties.Add("ExtLenCampoOrg", 2)
            dcX817_Chiave.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Chiave.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Chiave.ExtendedProperties.Add("ExtDescrizioneOrg", "KEY")
            Me.Columns.Add(dcX817_Chiave)
            dcX817_CodFis = New DataColumn("X817_CodFis", GetType(String), Nothing, MappingType.Element)
            dcX817_CodFis.MaxLength = 16
            dcX817_CodFis.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CodFis.ExtendedProperties.Add("ExtLenCampoOrg", 16)
            dcX817_CodFis.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CodFis.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CodFis.ExtendedProperties.Add("ExtDescrizioneOrg", "CODICE FISCALE (CHIAVE)")
            Me.Columns.Add(dcX817_CodFis)
            dcX817_SubIns = New DataColumn("X817_SubIns", GetType(String), Nothing, MappingType.Element)
            dcX817_SubIns.MaxLength = 1
            dcX817_SubIns.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_SubIns.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_SubIns.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_SubIns.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_SubIns.ExtendedProperties.Add("ExtDescrizioneOrg", "SUBCODICE INSERIMENTO (CHIAVE)")
            Me.Columns.Add(dcX817_SubIns)
            dcX817_ImpDal = New DataColumn("X817_ImpDal", GetType(Date), Nothing, MappingType.Element)
            dcX817_ImpDal.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_ImpDal.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX817_ImpDal.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_ImpDal.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_ImpDal.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA INIZIO ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX817_ImpDal)
            dcX817_ImpAl = New DataColumn("X817_ImpAl", GetType(Date), Nothing, MappingType.Element)
            dcX817_ImpAl.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_ImpAl.ExtendedProperties.Add("ExtLenCampoOrg", 8)
            dcX817_ImpAl.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_ImpAl.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_ImpAl.ExtendedProperties.Add("ExtDescrizioneOrg", "DATA FINE ESERCIZIO (CHIAVE)")
            Me.Columns.Add(dcX817_ImpAl)
            dcX817_Simulazione = New DataColumn("X817_Simulazione", GetType(Boolean), Nothing, MappingType.Element)
            dcX817_Simulazione.DefaultValue = False
            dcX817_Simulazione.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_Simulazione.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_Simulazione.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_Simulazione.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_Simulazione.ExtendedProperties.Add("ExtDescrizioneOrg", "BARRARE CON X SE SIMULAZIONE (CHIAVE)")
            Me.Columns.Add(dcX817_Simulazione)
            dcX817_TipoDich = New DataColumn("X817_TipoDich", GetType(String), Nothing, MappingType.Element)
            dcX817_TipoDich.MaxLength = 1
            dcX817_TipoDich.ExtendedProperties.Add("ExtTipoCampoOrg", 2)
            dcX817_TipoDich.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_TipoDich.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_TipoDich.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_TipoDich.ExtendedProperties.Add("ExtDescrizioneOrg", "TIPO DICHIARAZIONE (CHIAVE)")
            Me.Columns.Add(dcX817_TipoDich)
            dcX817_CompVO = New DataColumn("X817_CompVO", GetType(String), Nothing, MappingType.Element)
            dcX817_CompVO.MaxLength = 1
            dcX817_CompVO.ExtendedProperties.Add("ExtTipoCampoOrg", 4)
            dcX817_CompVO.ExtendedProperties.Add("ExtLenCampoOrg", 1)
            dcX817_CompVO.ExtendedProperties.Add("ExtLenDec", 2)
            dcX817_CompVO.ExtendedProperties.Add("ExtTipoValidita", 0)
            dcX817_CompVO.ExtendedProperties.Add("ExtDescrizioneOrg", "IVA solo VO")
            Me.Columns.Add(dcX817_CompVO)
        End Sub

        Public ReadOnly Property X817_DB7402023TCOColumn() As DataColumn
            Get
                Return dcX817_DB7402023TCO
            End Get
        End Property

        Public ReadOnly Property X817_FLAGColumn() As DataColumn
            Get
                Return dcX817_FLAG
            End Get
        End Property

        Public ReadOnly Property X817_ChiaveColumn() As DataColumn
            Get
                Return dcX817_Chiave
            End Get
        End Property

        Public ReadOnly Property X817_CodFisColumn() As DataColumn
            Get
                Return dcX817_CodFis
            End Get
        End Property

        Public ReadOnly Property X817_SubInsColumn() As DataColumn
            Get
                Return dcX817_SubIns
            End Get
        End Property

        Public ReadOnly Property X817_ImpDalColumn() As DataColumn
            Get
                Return dcX817_ImpDal
            End Get
        End Property

        Public ReadOnly Property X817_ImpAlColumn() As DataColumn
            Get
                Return dcX817_ImpAl
            End Get
        End Property

        Public ReadOnly Property X817_SimulazioneColumn() As DataColumn
            Get
                Return dcX817_Simulazione
            End Get
        End Property

        Public ReadOnly Property X817_TipoDichColumn() As DataColumn
            Get
                Return dcX817_TipoDich
            End Get
        End Property

        Public ReadOnly Property X817_CompVOColumn() As DataColumn
            Get
                Return dcX817_CompVO
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As X817RXRow
            Get
                Return CType(Me.Rows(index), X817RXRow)
            End Get
        End Property

        Public Overrides Function Clone() As DataTable
            Dim dt As X817RXDataTable
            dt = CType(MyBase.Clone, X817RXDataTable)
            dt.InitVars()
            Return dt
        End Function

        Public Function NewX817RXRow() As X817RXRow
            Return CType(Me.NewRow, X817RXRow)
        End Function

        Public Sub RemoveX817RXRow(ByVal row As X817RXRow)
            Me.Rows.Remove(row)
        End Sub

        Public Sub AddX817RXRow(ByVal row As X817RXRow)
            Me.Rows.Add(row)
        End Sub

        Public Shadows Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator()
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New X817RXRow(builder)
        End Function

        Protected Overrides Function GetRowType() As System.Type
            Return GetType(X817RXRow)
        End Function

        Public ReadOnly Property ExtTipoCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenCampoOrg(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenCampoOrg"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtLenDec(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtLenDec"), Integer)
            End Get
        End Property

        Public ReadOnly Property ExtTipoValidita(ByVal dc As DataColumn) As Integer
            Get
                Return CType(dc.ExtendedProperties("ExtTipoValidita"), Integer)
            End Get
        End Property

        Public ReadOnly Property RetLenTab() As Integer
            Get
                Return 39
            End Get
        End Property

        Public ReadOnly Property ExtDescrizioneOrg(ByVal dc As DataColumn) As String
            Get
                Return CType(dc.ExtendedProperties("ExtDescrizioneOrg"), String)
            End Get
        End Property


    End Class
#End Region

#Region "Classe X817RXRow "
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Class X817RXRow
        Inherits DataRow

        Private dtX817RX As X817RXDataTable

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.dtX817RX = CType(Me.Table, X817RXDataTable)
        End Sub

        Public Property X817_DB7402023TCO() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_DB7402023TCOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_DB7402023TCOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_DB7402023TCOColumn) = Left(Value, 0)
                End If
            End Set
        End Property

        Public Property X817_FLAG() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_FLAGColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_FLAGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_FLAGColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X817_Chiave() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_ChiaveColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_ChiaveColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_ChiaveColumn) = Left(Value, 2)
                End If
            End Set
        End Property

        Public Property X817_CodFis() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_CodFisColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_CodFisColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_CodFisColumn) = Left(Value, 16)
                End If
            End Set
        End Property

        Public Property X817_SubIns() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_SubInsColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_SubInsColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_SubInsColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X817_ImpDal() As Date
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_ImpDalColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = New Date(0) Then
                    Me(Me.dtX817RX.X817_ImpDalColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_ImpDalColumn) = Value
                End If
            End Set
        End Property

        Public Property X817_ImpAl() As Date
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_ImpAlColumn), Date)
                Catch e As InvalidCastException
                    Return New Date(0)
                End Try
            End Get
            Set(ByVal Value As Date)
                If Value = New Date(0) Then
                    Me(Me.dtX817RX.X817_ImpAlColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_ImpAlColumn) = Value
                End If
            End Set
        End Property

        Public Property X817_Simulazione() As Boolean
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_SimulazioneColumn), Boolean)
                Catch e As InvalidCastException
                    Return False
                End Try
            End Get
            Set(ByVal Value As Boolean)
                If Value = False Then
                    Me(Me.dtX817RX.X817_SimulazioneColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_SimulazioneColumn) = Value
                End If
            End Set
        End Property

        Public Property X817_TipoDich() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_TipoDichColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_TipoDichColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_TipoDichColumn) = Left(Value, 1)
                End If
            End Set
        End Property

        Public Property X817_CompVO() As String
            Get
                Try
                    Return CType(Me(Me.dtX817RX.X817_CompVOColumn), String)
                Catch e As InvalidCastException
                    Return ""
                End Try
            End Get
            Set(ByVal Value As String)
                If Value = "" Then
                    Me(Me.dtX817RX.X817_CompVOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX817RX.X817_CompVOColumn) = Left(Value, 1)
                End If
            End Set
        End Property


    End Class
#End Region

#Region "Classe X818RSDataTable "
    <System.Diagnostics.DebuggerStepThrough()> _
    Partial Public Class X818RSDataTable
        Inherits DataTableBase
        Implements System.Collections.IEnumerable

        Private dcX818_DB7402023TCO As DataColumn
        Private dcX818_FLAG As DataColumn
        Private dcX818_Chiave As DataColumn
        Private dcX818_CodFis As DataColumn
        Private dcX818_SubIns As DataColumn
        Private dcX818_ImpDal As DataColumn
        Private dcX818_ImpAl As DataColumn
        Private dcX818_Simulazione As DataColumn
        Private dcX818_TipoDich As DataColumn
        Private dcX818_CodFiscale As DataColumn
        Private dcX818_Reddito As DataColumn

        Friend Sub New()
            MyBase.New("X818RS")
            Me.InitClass()
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        Friend Sub New(ByVal table As DataTable)
            MyBase.New(table.TableName)
            NomeDatabase = ""
            OrdineAggiornamento = 0
        End Sub

        Friend Sub InitVars()
            Me.dcX818_DB7402023TCO = Me.Columns("X818_DB7402023TCO")
            Me.dcX818_FLAG = Me.Columns("X818_FLAG")
            Me.dcX818_Chiave = Me.Columns("X818_Chiave")
            Me.dcX818_CodFis = Me.Columns("X818_CodFis")
            Me.dcX818_SubIns = Me.Columns("X818_SubIns")
            Me.dcX818_ImpDal = Me.Columns("X818_ImpDal")
            Me.dcX818_ImpAl = Me.Columns("X818_ImpAl")
            Me.dcX818_Simulazione = Me.Columns("X818_Simulazione")
            Me.dcX818_TipoDich = Me.Columns("X818_TipoDich")
            Me.dcX818_CodFiscale = Me.Columns("X818_CodFiscale")
            Me.dcX818_Reddito = Me.Columns("X818_Reddito")
        End Sub


    End Class
#End Region


End Class
