Option Strict Off
Option Explicit On

Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class _740_001Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property MailInviataRivIvs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInviataRivIvsColumn), Me.dt740_001.MailInviataRivIvsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInviataRivIvsColumn), value, Me.dt740_001.MailInviataRivIvsColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailImpTel58() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailImpTel58Column), Me.dt740_001.MailImpTel58Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailImpTel58Column), value, Me.dt740_001.MailImpTel58Column.ColumnName)
            End Set
        End Property
        
        Public Property MailInvVersamenti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInvVersamentiColumn), Me.dt740_001.MailInvVersamentiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInvVersamentiColumn), value, Me.dt740_001.MailInvVersamentiColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataVer() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInviataVerColumn), Me.dt740_001.MailInviataVerColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInviataVerColumn), value, Me.dt740_001.MailInviataVerColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataContrIVS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInviataContrIVSColumn), Me.dt740_001.MailInviataContrIVSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInviataContrIVSColumn), value, Me.dt740_001.MailInviataContrIVSColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInvImpFamAzCon() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInvImpFamAzConColumn), Me.dt740_001.MailInvImpFamAzConColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInvImpFamAzConColumn), value, Me.dt740_001.MailInvImpFamAzConColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataVers() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInviataVersColumn), Me.dt740_001.MailInviataVersColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInviataVersColumn), value, Me.dt740_001.MailInviataVersColumn.ColumnName)
            End Set
        End Property
        
        Public Property MailInviataProConv() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.MailInviataProConvColumn), Me.dt740_001.MailInviataProConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.MailInviataProConvColumn), value, Me.dt740_001.MailInviataProConvColumn.ColumnName)
            End Set
        End Property
        
        Public Property SimulazioneSecca() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.SimulazioneSeccaColumn), Me.dt740_001.SimulazioneSeccaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.SimulazioneSeccaColumn), value, Me.dt740_001.SimulazioneSeccaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Provenienza() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.ProvenienzaColumn), Me.dt740_001.ProvenienzaColumn.ColumnName)
            End Get
            Set
                If "0|1|2".Contains(value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Provenienza della tabella 740_001", value.ToString))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_001.ProvenienzaColumn), value, Me.dt740_001.ProvenienzaColumn.ColumnName)
            End Set
        End Property
        
        Public Property CollImmobiliDis() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CollImmobiliDisColumn), Me.dt740_001.CollImmobiliDisColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CollImmobiliDisColumn), value, Me.dt740_001.CollImmobiliDisColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImmSeqEse() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.ImmSeqEseColumn), Me.dt740_001.ImmSeqEseColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.ImmSeqEseColumn), value, Me.dt740_001.ImmSeqEseColumn.ColumnName)
            End Set
        End Property
        
        Public Property CessAtt() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CessAttColumn), Me.dt740_001.CessAttColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CessAttColumn), value, Me.dt740_001.CessAttColumn.ColumnName)
            End Set
        End Property
        
        Public Property EreditaSeq() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.EreditaSeqColumn), Me.dt740_001.EreditaSeqColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.EreditaSeqColumn), value, Me.dt740_001.EreditaSeqColumn.ColumnName)
            End Set
        End Property
        
        Public Property CodEstContr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CodEstContrColumn), Me.dt740_001.CodEstContrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CodEstContrColumn), value, Me.dt740_001.CodEstContrColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoTelDich() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoTelDichColumn), Me.dt740_001.StatoTelDichColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoTelDichColumn), value, Me.dt740_001.StatoTelDichColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoTelDich258() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoTelDich258Column), Me.dt740_001.StatoTelDich258Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoTelDich258Column), value, Me.dt740_001.StatoTelDich258Column.ColumnName)
            End Set
        End Property
        
        Public Property CodCafCassFisc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.CodCafCassFiscColumn), Me.dt740_001.CodCafCassFiscColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.CodCafCassFiscColumn), value, Me.dt740_001.CodCafCassFiscColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpTelRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPImpTelReddColumn), Me.dt740_001.StatoOTPImpTelReddColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPImpTelReddColumn), value, Me.dt740_001.StatoOTPImpTelReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpTel258() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPImpTel258Column), Me.dt740_001.StatoOTPImpTel258Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPImpTel258Column), value, Me.dt740_001.StatoOTPImpTel258Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPImpFam() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPImpFamColumn), Me.dt740_001.StatoOTPImpFamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPImpFamColumn), value, Me.dt740_001.StatoOTPImpFamColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPAzCon() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPAzConColumn), Me.dt740_001.StatoOTPAzConColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPAzConColumn), value, Me.dt740_001.StatoOTPAzConColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPAutOneri() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPAutOneriColumn), Me.dt740_001.StatoOTPAutOneriColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPAutOneriColumn), value, Me.dt740_001.StatoOTPAutOneriColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPAutFamCar() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPAutFamCarColumn), Me.dt740_001.StatoOTPAutFamCarColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPAutFamCarColumn), value, Me.dt740_001.StatoOTPAutFamCarColumn.ColumnName)
            End Set
        End Property
        
        Public Property RidAccAttCess() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.RidAccAttCessColumn), Me.dt740_001.RidAccAttCessColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.RidAccAttCessColumn), value, Me.dt740_001.RidAccAttCessColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichAgg730() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.DichAgg730Column), Me.dt740_001.DichAgg730Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.DichAgg730Column), value, Me.dt740_001.DichAgg730Column.ColumnName)
            End Set
        End Property
        
        Public Property AER_DatScaricamento() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.AER_DatScaricamentoColumn), Me.dt740_001.AER_DatScaricamentoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.AER_DatScaricamentoColumn), value, Me.dt740_001.AER_DatScaricamentoColumn.ColumnName)
            End Set
        End Property
        
        Public Property AER_TotRuoli() As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_001.AER_TotRuoliColumn), Me.dt740_001.AER_TotRuoliColumn.ColumnName, False)
            End Get
            Set
                Me.SetField(Of Decimal)(Me(Me.dt740_001.AER_TotRuoliColumn), value, Me.dt740_001.AER_TotRuoliColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property AER_TotRuoli(ByVal bolNegative As Boolean) As Decimal
            Get
                Return Me.GetFieldDec(Me(Me.dt740_001.AER_TotRuoliColumn), Me.dt740_001.AER_TotRuoliColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IIAccontoRid() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.IIAccontoRidColumn), Me.dt740_001.IIAccontoRidColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.IIAccontoRidColumn), value, Me.dt740_001.IIAccontoRidColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPDelega() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPDelegaColumn), Me.dt740_001.StatoOTPDelegaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPDelegaColumn), value, Me.dt740_001.StatoOTPDelegaColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPDelegaSucc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPDelegaSuccColumn), Me.dt740_001.StatoOTPDelegaSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPDelegaSuccColumn), value, Me.dt740_001.StatoOTPDelegaSuccColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPRifiuto() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPRifiutoColumn), Me.dt740_001.StatoOTPRifiutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPRifiutoColumn), value, Me.dt740_001.StatoOTPRifiutoColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoOTPRifiutoSucc() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_001.StatoOTPRifiutoSuccColumn), Me.dt740_001.StatoOTPRifiutoSuccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_001.StatoOTPRifiutoSuccColumn), value, Me.dt740_001.StatoOTPRifiutoSuccColumn.ColumnName)
            End Set
        End Property
        
        Public Property Sys_NumArc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_001.Sys_NumArcColumn), Me.dt740_001.Sys_NumArcColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_001.Sys_NumArcColumn), value, Me.dt740_001.Sys_NumArcColumn.ColumnName)
            End Set
        End Property
    End Class
    
End Class
