Partial Public Class ds740_152
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    Partial Public Class _740_152Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property DirittoRivalsa As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.DirittoRivalsaColumn), dt740_152.DirittoRivalsaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not ("0|1|2").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna DirittoRivalsa della tabella 740_152", value.ToString))
                Else
                    MyBase.SetField(Of Int16)(Me(dt740_152.DirittoRivalsaColumn), value, dt740_152.DirittoRivalsaColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property IRataColl As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IRataCollColumn), dt740_152.IRataCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Of System.Decimal)(Me(dt740_152.IRataCollColumn), value, dt740_152.IRataCollColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IRataColl(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IRataCollColumn), dt740_152.IRataCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIRataColl As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IIRataCollColumn), dt740_152.IIRataCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Of System.Decimal)(Me(dt740_152.IIRataCollColumn), value, dt740_152.IIRataCollColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIRataColl(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IIRataCollColumn), dt740_152.IIRataCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IIIRataColl As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IIIRataCollColumn), dt740_152.IIIRataCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Of System.Decimal)(Me(dt740_152.IIIRataCollColumn), value, dt740_152.IIIRataCollColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IIIRataColl(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IIIRataCollColumn), dt740_152.IIIRataCollColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property IVRataColl As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IVRataCollColumn), dt740_152.IVRataCollColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Of System.Decimal)(Me(dt740_152.IVRataCollColumn), value, dt740_152.IVRataCollColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVRataColl(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IVRataCollColumn), dt740_152.IVRataCollColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property IVRataCollReddMin As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IVRataCollReddMinColumn), dt740_152.IVRataCollReddMinColumn.ColumnName, False)
            End Get
            Set(ByVal value As System.Decimal)
                MyBase.SetField(Of System.Decimal)(Me(dt740_152.IVRataCollReddMinColumn), value, dt740_152.IVRataCollReddMinColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property IVRataCollReddMin(ByVal bolNegative As Boolean) As System.Decimal
            Get
                Return MyBase.GetFieldDec(Me(dt740_152.IVRataCollReddMinColumn), dt740_152.IVRataCollReddMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CalcSezRate As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.CalcSezRateColumn), dt740_152.CalcSezRateColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If Not ("0|1").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna CalcSezRate della tabella 740_152", value.ToString))
                Else
                    MyBase.SetField(Of System.Int16)(Me(dt740_152.CalcSezRateColumn), value, dt740_152.CalcSezRateColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property CalcQuo_RM As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.CalcQuo_RMColumn), dt740_152.CalcQuo_RMColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                MyBase.SetField(Of System.Int16)(Me(dt740_152.CalcQuo_RMColumn), value, dt740_152.CalcQuo_RMColumn.ColumnName)
            End Set
        End Property
        Public Property SoggIscritto As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.SoggIscrittoColumn), dt740_152.SoggIscrittoColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                If Not ("0|1|2").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SoggIscritto della tabella 740_152", value.ToString))
                Else
                    MyBase.SetField(Of System.Int16)(Me(dt740_152.SoggIscrittoColumn), value, dt740_152.SoggIscrittoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property Old_CrePrecComp As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecCompColumn), dt740_152.Old_CrePrecCompColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Of Int64)(Me(dt740_152.Old_CrePrecCompColumn), value, dt740_152.Old_CrePrecCompColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Old_CrePrecComp(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecCompColumn), dt740_152.Old_CrePrecCompColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_CrePrecAnno As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecAnnoColumn), dt740_152.Old_CrePrecAnnoColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Of Int64)(Me(dt740_152.Old_CrePrecAnnoColumn), value, dt740_152.Old_CrePrecAnnoColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Old_CrePrecAnno(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecAnnoColumn), dt740_152.Old_CrePrecAnnoColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property New_Affitta As Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.New_AffittaColumn), dt740_152.New_AffittaColumn.ColumnName)
            End Get
            Set(ByVal value As Int16)
                If Not ("0|1|2").Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna New_Affitta della tabella 740_152", value.ToString))
                Else
                    MyBase.SetField(Of Int16)(Me(dt740_152.New_AffittaColumn), value, dt740_152.New_AffittaColumn.ColumnName)
                End If
            End Set
        End Property
        Public Property Old_RegForf35 As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.Old_RegForf35Column), dt740_152.Old_RegForf35Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.Old_RegForf35Column), value, dt740_152.Old_RegForf35Column.ColumnName)
            End Set
        End Property
        Public Property Old_RegForfSup As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.Old_RegForfSupColumn), dt740_152.Old_RegForfSupColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.Old_RegForfSupColumn), value, dt740_152.Old_RegForfSupColumn.ColumnName)
            End Set
        End Property
        Public Property Old_ForfDal As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.Old_ForfDalColumn), dt740_152.Old_ForfDalColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.Old_ForfDalColumn), value, dt740_152.Old_ForfDalColumn.ColumnName)
            End Set
        End Property
        Public Property Old_ForfRAl As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.Old_ForfRAlColumn), dt740_152.Old_ForfRAlColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.Old_ForfRAlColumn), value, dt740_152.Old_ForfRAlColumn.ColumnName)
            End Set
        End Property
        Public Property New_RegForf35 As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_RegForf35Column), dt740_152.New_RegForf35Column.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.New_RegForf35Column), value, dt740_152.New_RegForf35Column.ColumnName)
            End Set
        End Property
        Public Property New_RegForfSup As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_RegForfSupColumn), dt740_152.New_RegForfSupColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.New_RegForfSupColumn), value, dt740_152.New_RegForfSupColumn.ColumnName)
            End Set
        End Property
        Public Property New_ForfDal As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_ForfDalColumn), dt740_152.New_ForfDalColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.New_ForfDalColumn), value, dt740_152.New_ForfDalColumn.ColumnName)
            End Set
        End Property
        Public Property New_ForfRAl As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.New_ForfRAlColumn), dt740_152.New_ForfRAlColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.New_ForfRAlColumn), value, dt740_152.New_ForfRAlColumn.ColumnName)
            End Set
        End Property

        Public Property TitoNonAtti_RM As System.String
            Get
                Return MyBase.GetFieldString(Me(dt740_152.TitoNonAtti_RMColumn), dt740_152.TitoNonAtti_RMColumn.ColumnName)
            End Get
            Set(ByVal value As System.String)
                MyBase.SetField(Of System.String)(Me(dt740_152.TitoNonAtti_RMColumn), value, dt740_152.TitoNonAtti_RMColumn.ColumnName)
            End Set
        End Property
        Public Property CredAnnoPrecF24Ut As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.CredAnnoPrecF24UtColumn), dt740_152.CredAnnoPrecF24UtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Of Int64)(Me(dt740_152.CredAnnoPrecF24UtColumn), value, dt740_152.CredAnnoPrecF24UtColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property CredAnnoPrecF24Ut(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.CredAnnoPrecF24UtColumn), dt740_152.CredAnnoPrecF24UtColumn.ColumnName, bolNegative)
            End Get
        End Property
        Public Property Old_CrePrecCompUt As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecCompUtColumn), dt740_152.Old_CrePrecCompUtColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Of Int64)(Me(dt740_152.Old_CrePrecCompUtColumn), value, dt740_152.Old_CrePrecCompUtColumn.ColumnName)
            End Set
        End Property
        Public ReadOnly Property Old_CrePrecCompUt(ByVal bolNegative As Boolean) As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_CrePrecCompUtColumn), dt740_152.Old_CrePrecCompUtColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property CredAnnoPrecF24Flag As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.CredAnnoPrecF24FlagColumn), dt740_152.CredAnnoPrecF24FlagColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                MyBase.SetField(Of System.Int16)(Me(dt740_152.CredAnnoPrecF24FlagColumn), value, dt740_152.CredAnnoPrecF24FlagColumn.ColumnName)
            End Set
        End Property
        Public Property Old_IRataFlag As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.Old_IRataFlagColumn), dt740_152.Old_IRataFlagColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                MyBase.SetField(Of System.Int16)(Me(dt740_152.Old_IRataFlagColumn), value, dt740_152.Old_IRataFlagColumn.ColumnName)
            End Set
        End Property
        Public Property Old_IIRataFlag As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.Old_IIRataFlagColumn), dt740_152.Old_IIRataFlagColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                MyBase.SetField(Of System.Int16)(Me(dt740_152.Old_IIRataFlagColumn), value, dt740_152.Old_IIRataFlagColumn.ColumnName)
            End Set
        End Property
        Public Property Old_CrePrecCompFlag As System.Int16
            Get
                Return MyBase.GetFieldShort(Me(dt740_152.Old_CrePrecCompFlagColumn), dt740_152.Old_CrePrecCompFlagColumn.ColumnName)
            End Get
            Set(ByVal value As System.Int16)
                MyBase.SetField(Of System.Int16)(Me(dt740_152.Old_CrePrecCompFlagColumn), value, dt740_152.Old_CrePrecCompFlagColumn.ColumnName)
            End Set
        End Property

        Public Property Old_TotRevIvs As Int64
            Get
                Return MyBase.GetFieldLong(Me(dt740_152.Old_TotRevIvsColumn), dt740_152.Old_TotRevIvsColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                MyBase.SetField(Of Int64)(Me(dt740_152.Old_TotRevIvsColumn), value, dt740_152.Old_TotRevIvsColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
