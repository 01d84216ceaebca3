Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_221
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    ''' <summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_221Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Private dt740_221 As _740_221DataTable
        
        Public Property CULavDipPrgForn() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CULavDipPrgFornColumn)
                CULavDipPrgForn = Me.GetFieldString(currentvalue, dt740_221.CULavDipPrgFornColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CULavDipPrgFornColumn), currentvalue) Then Me(Me.dt740_221.CULavDipPrgFornColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CULavDipPrgFornColumn)
                Me.SetField(currentvalue, value, dt740_221.CULavDipPrgFornColumn.ColumnName)
                Me(Me.dt740_221.CULavDipPrgFornColumn) = currentvalue
            End Set
        End Property
        
        Public Property CULavAutPrgForn() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CULavAutPrgFornColumn)
                CULavAutPrgForn = Me.GetFieldString(currentvalue, dt740_221.CULavAutPrgFornColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CULavAutPrgFornColumn), currentvalue) Then Me(Me.dt740_221.CULavAutPrgFornColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CULavAutPrgFornColumn)
                Me.SetField(currentvalue, value, dt740_221.CULavAutPrgFornColumn.ColumnName)
                Me(Me.dt740_221.CULavAutPrgFornColumn) = currentvalue
            End Set
        End Property
        
        Public Property KeyCodCausPag() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.KeyCodCausPagColumn)
                KeyCodCausPag = Me.GetFieldString(currentvalue, dt740_221.KeyCodCausPagColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.KeyCodCausPagColumn), currentvalue) Then Me(Me.dt740_221.KeyCodCausPagColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.KeyCodCausPagColumn)
                Me.SetField(currentvalue, value, dt740_221.KeyCodCausPagColumn.ColumnName)
                Me(Me.dt740_221.KeyCodCausPagColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodAna() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodAnaColumn)
                CodAna = Me.GetFieldString(currentvalue, dt740_221.CodAnaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodAnaColumn), currentvalue) Then Me(Me.dt740_221.CodAnaColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodAnaColumn)
                Me.SetField(currentvalue, value, dt740_221.CodAnaColumn.ColumnName)
                Me(Me.dt740_221.CodAnaColumn) = currentvalue
            End Set
        End Property
        
        Public Property TipoCert() As Short
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.TipoCertColumn)
                TipoCert = Me.GetFieldShort(currentvalue, dt740_221.TipoCertColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.TipoCertColumn), currentvalue) Then Me(Me.dt740_221.TipoCertColumn) = currentvalue
            End Get
            Set(ByVal value As Short)
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoCert della tabella 740_221", value.ToString))
                    Exit Property
                End If
                Dim currentvalue As Object = Me(Me.dt740_221.TipoCertColumn)
                Me.SetField(currentvalue, value, dt740_221.TipoCertColumn.ColumnName)
                Me(Me.dt740_221.TipoCertColumn) = currentvalue
            End Set
        End Property
        
        Public Property Calcolo() As Short
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CalcoloColumn)
                Calcolo = Me.GetFieldShort(currentvalue, dt740_221.CalcoloColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CalcoloColumn), currentvalue) Then Me(Me.dt740_221.CalcoloColumn) = currentvalue
            End Get
            Set(ByVal value As Short)
                Dim currentvalue As Object = Me(Me.dt740_221.CalcoloColumn)
                Me.SetField(currentvalue, value, dt740_221.CalcoloColumn.ColumnName)
                Me(Me.dt740_221.CalcoloColumn) = currentvalue
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ProvenienzaColumn)
                Provenienza = Me.GetFieldShort(currentvalue, dt740_221.ProvenienzaColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ProvenienzaColumn), currentvalue) Then Me(Me.dt740_221.ProvenienzaColumn) = currentvalue
            End Get
            Set(ByVal value As Short)
                Dim currentvalue As Object = Me(Me.dt740_221.ProvenienzaColumn)
                Me.SetField(currentvalue, value, dt740_221.ProvenienzaColumn.ColumnName)
                Me(Me.dt740_221.ProvenienzaColumn) = currentvalue
            End Set
        End Property
        
        Public Property AggImpTelem() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.AggImpTelemColumn)
                AggImpTelem = Me.GetFieldString(currentvalue, dt740_221.AggImpTelemColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.AggImpTelemColumn), currentvalue) Then Me(Me.dt740_221.AggImpTelemColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.AggImpTelemColumn)
                Me.SetField(currentvalue, value, dt740_221.AggImpTelemColumn.ColumnName)
                Me(Me.dt740_221.AggImpTelemColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodSede() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodSedeColumn)
                CodSede = Me.GetFieldString(currentvalue, dt740_221.CodSedeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodSedeColumn), currentvalue) Then Me(Me.dt740_221.CodSedeColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodSedeColumn)
                Me.SetField(currentvalue, value, dt740_221.CodSedeColumn.ColumnName)
                Me(Me.dt740_221.CodSedeColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodFis() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisColumn)
                CodFis = Me.GetFieldString(currentvalue, dt740_221.CodFisColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodFisColumn), currentvalue) Then Me(Me.dt740_221.CodFisColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisColumn)
                Me.SetField(currentvalue, value, dt740_221.CodFisColumn.ColumnName)
                Me(Me.dt740_221.CodFisColumn) = currentvalue
            End Set
        End Property
        
        Public Property Cognome() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CognomeColumn)
                Cognome = Me.GetFieldString(currentvalue, dt740_221.CognomeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CognomeColumn), currentvalue) Then Me(Me.dt740_221.CognomeColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CognomeColumn)
                Me.SetField(currentvalue, value, dt740_221.CognomeColumn.ColumnName)
                Me(Me.dt740_221.CognomeColumn) = currentvalue
            End Set
        End Property
        
        Public Property Nome() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.NomeColumn)
                Nome = Me.GetFieldString(currentvalue, dt740_221.NomeColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.NomeColumn), currentvalue) Then Me(Me.dt740_221.NomeColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.NomeColumn)
                Me.SetField(currentvalue, value, dt740_221.NomeColumn.ColumnName)
                Me(Me.dt740_221.NomeColumn) = currentvalue
            End Set
        End Property
        
        Public Property Sesso() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.SessoColumn)
                Sesso = Me.GetFieldString(currentvalue, dt740_221.SessoColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.SessoColumn), currentvalue) Then Me(Me.dt740_221.SessoColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.SessoColumn)
                Me.SetField(currentvalue, value, dt740_221.SessoColumn.ColumnName)
                Me(Me.dt740_221.SessoColumn) = currentvalue
            End Set
        End Property
        
        Public Property DatNas() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.DatNasColumn)
                DatNas = Me.GetFieldString(currentvalue, dt740_221.DatNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.DatNasColumn), currentvalue) Then Me(Me.dt740_221.DatNasColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.DatNasColumn)
                Me.SetField(currentvalue, value, dt740_221.DatNasColumn.ColumnName)
                Me(Me.dt740_221.DatNasColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComNas() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComNasColumn)
                CodComNas = Me.GetFieldString(currentvalue, dt740_221.CodComNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComNasColumn), currentvalue) Then Me(Me.dt740_221.CodComNasColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComNasColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComNasColumn.ColumnName)
                Me(Me.dt740_221.CodComNasColumn) = currentvalue
            End Set
        End Property
        
        Public Property ComNas() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ComNasColumn)
                ComNas = Me.GetFieldString(currentvalue, dt740_221.ComNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ComNasColumn), currentvalue) Then Me(Me.dt740_221.ComNasColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ComNasColumn)
                Me.SetField(currentvalue, value, dt740_221.ComNasColumn.ColumnName)
                Me(Me.dt740_221.ComNasColumn) = currentvalue
            End Set
        End Property
        
        Public Property ProNas() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ProNasColumn)
                ProNas = Me.GetFieldString(currentvalue, dt740_221.ProNasColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ProNasColumn), currentvalue) Then Me(Me.dt740_221.ProNasColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ProNasColumn)
                Me.SetField(currentvalue, value, dt740_221.ProNasColumn.ColumnName)
                Me(Me.dt740_221.ProNasColumn) = currentvalue
            End Set
        End Property
        
        Public Property CategPart() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CategPartColumn)
                CategPart = Me.GetFieldString(currentvalue, dt740_221.CategPartColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CategPartColumn), currentvalue) Then Me(Me.dt740_221.CategPartColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CategPartColumn)
                Me.SetField(currentvalue, value, dt740_221.CategPartColumn.ColumnName)
                Me(Me.dt740_221.CategPartColumn) = currentvalue
            End Set
        End Property
        
        Public Property EvEcc() As Short
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.EvEccColumn)
                EvEcc = Me.GetFieldShort(currentvalue, dt740_221.EvEccColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.EvEccColumn), currentvalue) Then Me(Me.dt740_221.EvEccColumn) = currentvalue
            End Get
            Set(ByVal value As Short)
                If Not ("|0|1|99|".Contains("|" & value.ToString & "|")) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna EvEcc della tabella 740_221", value.ToString))
                    Exit Property
                End If
                Dim currentvalue As Object = Me(Me.dt740_221.EvEccColumn)
                Me.SetField(currentvalue, value, dt740_221.EvEccColumn.ColumnName)
                Me(Me.dt740_221.EvEccColumn) = currentvalue
            End Set
        End Property
        
        Public Property CasiEsclPreComp() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CasiEsclPreCompColumn)
                CasiEsclPreComp = Me.GetFieldString(currentvalue, dt740_221.CasiEsclPreCompColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CasiEsclPreCompColumn), currentvalue) Then Me(Me.dt740_221.CasiEsclPreCompColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CasiEsclPreCompColumn)
                Me.SetField(currentvalue, value, dt740_221.CasiEsclPreCompColumn.ColumnName)
                Me(Me.dt740_221.CasiEsclPreCompColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodEst() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodEstColumn)
                CodEst = Me.GetFieldString(currentvalue, dt740_221.CodEstColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodEstColumn), currentvalue) Then Me(Me.dt740_221.CodEstColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodEstColumn)
                Me.SetField(currentvalue, value, dt740_221.CodEstColumn.ColumnName)
                Me(Me.dt740_221.CodEstColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodFisSostSub() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisSostSubColumn)
                CodFisSostSub = Me.GetFieldString(currentvalue, dt740_221.CodFisSostSubColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodFisSostSubColumn), currentvalue) Then Me(Me.dt740_221.CodFisSostSubColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisSostSubColumn)
                Me.SetField(currentvalue, value, dt740_221.CodFisSostSubColumn.ColumnName)
                Me(Me.dt740_221.CodFisSostSubColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComRes() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComResColumn)
                CodComRes = Me.GetFieldString(currentvalue, dt740_221.CodComResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComResColumn), currentvalue) Then Me(Me.dt740_221.CodComResColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComResColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComResColumn.ColumnName)
                Me(Me.dt740_221.CodComResColumn) = currentvalue
            End Set
        End Property
        
        Public Property ComRes() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ComResColumn)
                ComRes = Me.GetFieldString(currentvalue, dt740_221.ComResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ComResColumn), currentvalue) Then Me(Me.dt740_221.ComResColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ComResColumn)
                Me.SetField(currentvalue, value, dt740_221.ComResColumn.ColumnName)
                Me(Me.dt740_221.ComResColumn) = currentvalue
            End Set
        End Property
        
        Public Property ProRes() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ProResColumn)
                ProRes = Me.GetFieldString(currentvalue, dt740_221.ProResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ProResColumn), currentvalue) Then Me(Me.dt740_221.ProResColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ProResColumn)
                Me.SetField(currentvalue, value, dt740_221.ProResColumn.ColumnName)
                Me(Me.dt740_221.ProResColumn) = currentvalue
            End Set
        End Property
        
        Public Property IndRes() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.IndResColumn)
                IndRes = Me.GetFieldString(currentvalue, dt740_221.IndResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.IndResColumn), currentvalue) Then Me(Me.dt740_221.IndResColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.IndResColumn)
                Me.SetField(currentvalue, value, dt740_221.IndResColumn.ColumnName)
                Me(Me.dt740_221.IndResColumn) = currentvalue
            End Set
        End Property
        
        Public Property CapRes() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CapResColumn)
                CapRes = Me.GetFieldString(currentvalue, dt740_221.CapResColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CapResColumn), currentvalue) Then Me(Me.dt740_221.CapResColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CapResColumn)
                Me.SetField(currentvalue, value, dt740_221.CapResColumn.ColumnName)
                Me(Me.dt740_221.CapResColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComFisPrec() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFisPrecColumn)
                CodComFisPrec = Me.GetFieldString(currentvalue, dt740_221.CodComFisPrecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComFisPrecColumn), currentvalue) Then Me(Me.dt740_221.CodComFisPrecColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFisPrecColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComFisPrecColumn.ColumnName)
                Me(Me.dt740_221.CodComFisPrecColumn) = currentvalue
            End Set
        End Property
        
        Public Property ComFisPrec() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ComFisPrecColumn)
                ComFisPrec = Me.GetFieldString(currentvalue, dt740_221.ComFisPrecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ComFisPrecColumn), currentvalue) Then Me(Me.dt740_221.ComFisPrecColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ComFisPrecColumn)
                Me.SetField(currentvalue, value, dt740_221.ComFisPrecColumn.ColumnName)
                Me(Me.dt740_221.ComFisPrecColumn) = currentvalue
            End Set
        End Property
        
        Public Property ProFisPrec() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ProFisPrecColumn)
                ProFisPrec = Me.GetFieldString(currentvalue, dt740_221.ProFisPrecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ProFisPrecColumn), currentvalue) Then Me(Me.dt740_221.ProFisPrecColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ProFisPrecColumn)
                Me.SetField(currentvalue, value, dt740_221.ProFisPrecColumn.ColumnName)
                Me(Me.dt740_221.ProFisPrecColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComFusionePrec() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFusionePrecColumn)
                CodComFusionePrec = Me.GetFieldString(currentvalue, dt740_221.CodComFusionePrecColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComFusionePrecColumn), currentvalue) Then Me(Me.dt740_221.CodComFusionePrecColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFusionePrecColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComFusionePrecColumn.ColumnName)
                Me(Me.dt740_221.CodComFusionePrecColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComFisCorr() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFisCorrColumn)
                CodComFisCorr = Me.GetFieldString(currentvalue, dt740_221.CodComFisCorrColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComFisCorrColumn), currentvalue) Then Me(Me.dt740_221.CodComFisCorrColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFisCorrColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComFisCorrColumn.ColumnName)
                Me(Me.dt740_221.CodComFisCorrColumn) = currentvalue
            End Set
        End Property
        
        Public Property ComFisCorr() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ComFisCorrColumn)
                ComFisCorr = Me.GetFieldString(currentvalue, dt740_221.ComFisCorrColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ComFisCorrColumn), currentvalue) Then Me(Me.dt740_221.ComFisCorrColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ComFisCorrColumn)
                Me.SetField(currentvalue, value, dt740_221.ComFisCorrColumn.ColumnName)
                Me(Me.dt740_221.ComFisCorrColumn) = currentvalue
            End Set
        End Property
        
        Public Property ProFisCorr() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.ProFisCorrColumn)
                ProFisCorr = Me.GetFieldString(currentvalue, dt740_221.ProFisCorrColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.ProFisCorrColumn), currentvalue) Then Me(Me.dt740_221.ProFisCorrColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.ProFisCorrColumn)
                Me.SetField(currentvalue, value, dt740_221.ProFisCorrColumn.ColumnName)
                Me(Me.dt740_221.ProFisCorrColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodComFusioneCorr() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFusioneCorrColumn)
                CodComFusioneCorr = Me.GetFieldString(currentvalue, dt740_221.CodComFusioneCorrColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodComFusioneCorrColumn), currentvalue) Then Me(Me.dt740_221.CodComFusioneCorrColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodComFusioneCorrColumn)
                Me.SetField(currentvalue, value, dt740_221.CodComFusioneCorrColumn.ColumnName)
                Me(Me.dt740_221.CodComFusioneCorrColumn) = currentvalue
            End Set
        End Property
        
        Public Property CodFisR() As String
            Get
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisRColumn)
                CodFisR = Me.GetFieldString(currentvalue, dt740_221.CodFisRColumn.ColumnName)
                If Not Object.Equals(Me(Me.dt740_221.CodFisRColumn), currentvalue) Then Me(Me.dt740_221.CodFisRColumn) = currentvalue
            End Get
            Set(ByVal value As String)
                Dim currentvalue As Object = Me(Me.dt740_221.CodFisRColumn)
                Me.SetField(currentvalue, value, dt740_221.CodFisRColumn.ColumnName)
                Me(Me.dt740_221.CodFisRColumn) = currentvalue
            End Set
        End Property
        
    End Class
    
End Class
