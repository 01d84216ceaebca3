Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_088
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property ChkLst_ImpDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelYesColumn), Me.dt740_088.ChkLst_ImpDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpDelYesColumn), value, Me.dt740_088.ChkLst_ImpDelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelNoColumn), Me.dt740_088.ChkLst_ImpDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpDelNoColumn), value, Me.dt740_088.ChkLst_ImpDelNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpDelUnNecColumn), Me.dt740_088.ChkLst_ImpDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_ImpDelUnNecColumn), value, Me.dt740_088.ChkLst_ImpDelUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelYesColumn), Me.dt740_088.ChkLst_FirDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirDelYesColumn), value, Me.dt740_088.ChkLst_FirDelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelNoColumn), Me.dt740_088.ChkLst_FirDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirDelNoColumn), value, Me.dt740_088.ChkLst_FirDelNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirDelUnNecColumn), Me.dt740_088.ChkLst_FirDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirDelUnNecColumn), value, Me.dt740_088.ChkLst_FirDelUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifYesColumn), Me.dt740_088.ChkLst_FirRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirRifYesColumn), value, Me.dt740_088.ChkLst_FirRifYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifNoColumn), Me.dt740_088.ChkLst_FirRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirRifNoColumn), value, Me.dt740_088.ChkLst_FirRifNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_FirRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_FirRifUnNecColumn), Me.dt740_088.ChkLst_FirRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_FirRifUnNecColumn), value, Me.dt740_088.ChkLst_FirRifUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaDelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelYesColumn), Me.dt740_088.ChkLst_StaDelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaDelYesColumn), value, Me.dt740_088.ChkLst_StaDelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaDelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelNoColumn), Me.dt740_088.ChkLst_StaDelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaDelNoColumn), value, Me.dt740_088.ChkLst_StaDelNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaDelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaDelUnNecColumn), Me.dt740_088.ChkLst_StaDelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaDelUnNecColumn), value, Me.dt740_088.ChkLst_StaDelUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifYesColumn), Me.dt740_088.ChkLst_StaRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaRifYesColumn), value, Me.dt740_088.ChkLst_StaRifYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifNoColumn), Me.dt740_088.ChkLst_StaRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaRifNoColumn), value, Me.dt740_088.ChkLst_StaRifNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_StaRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_StaRifUnNecColumn), Me.dt740_088.ChkLst_StaRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_StaRifUnNecColumn), value, Me.dt740_088.ChkLst_StaRifUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PosRifYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifYesColumn), Me.dt740_088.ChkLst_PosRifYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PosRifYesColumn), value, Me.dt740_088.ChkLst_PosRifYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PosRifNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifNoColumn), Me.dt740_088.ChkLst_PosRifNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PosRifNoColumn), value, Me.dt740_088.ChkLst_PosRifNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_PosRifUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_PosRifUnNecColumn), Me.dt740_088.ChkLst_PosRifUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_PosRifUnNecColumn), value, Me.dt740_088.ChkLst_PosRifUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DelYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelYesColumn), Me.dt740_088.ChkLst_DelYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DelYesColumn), value, Me.dt740_088.ChkLst_DelYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DelNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelNoColumn), Me.dt740_088.ChkLst_DelNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DelNoColumn), value, Me.dt740_088.ChkLst_DelNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_DelUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_DelUnNecColumn), Me.dt740_088.ChkLst_DelUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ChkLst_DelUnNecColumn), value, Me.dt740_088.ChkLst_DelUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property BarISARH() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.BarISARHColumn), Me.dt740_088.BarISARHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.BarISARHColumn), value, Me.dt740_088.BarISARHColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarF24Column), Me.dt740_088.DatVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatVarF24Column), value, Me.dt740_088.DatVarF24Column.ColumnName)
            End Set
        End Property

        Public Property OraVarF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarF24Column), Me.dt740_088.OraVarF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.OraVarF24Column), value, Me.dt740_088.OraVarF24Column.ColumnName)
            End Set
        End Property

        Public Property RettPrimaPres() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RettPrimaPresColumn), Me.dt740_088.RettPrimaPresColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.RettPrimaPresColumn), value, Me.dt740_088.RettPrimaPresColumn.ColumnName)
            End Set
        End Property

        Public Property IntErroriCont() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.IntErroriContColumn), Me.dt740_088.IntErroriContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.IntErroriContColumn), value, Me.dt740_088.IntErroriContColumn.ColumnName)
            End Set
        End Property

        Public Property Var_DataF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Var_DataF24Column), Me.dt740_088.Var_DataF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Var_DataF24Column), value, Me.dt740_088.Var_DataF24Column.ColumnName)
            End Set
        End Property

        Public Property Var_OraF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Var_OraF24Column), Me.dt740_088.Var_OraF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Var_OraF24Column), value, Me.dt740_088.Var_OraF24Column.ColumnName)
            End Set
        End Property

        Public Property NoTrasfDaF24() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NoTrasfDaF24Column), Me.dt740_088.NoTrasfDaF24Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NoTrasfDaF24Column), value, Me.dt740_088.NoTrasfDaF24Column.ColumnName)
            End Set
        End Property

        Public Property TrasfDaF24Avvenuto() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.TrasfDaF24AvvenutoColumn), Me.dt740_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.TrasfDaF24AvvenutoColumn), value, Me.dt740_088.TrasfDaF24AvvenutoColumn.ColumnName)
            End Set
        End Property

        Public Property CalcoloConv() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.CalcoloConvColumn), Me.dt740_088.CalcoloConvColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CalcoloConvColumn), value, Me.dt740_088.CalcoloConvColumn.ColumnName)
            End Set
        End Property

        Public Property Dich_CS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Dich_CSColumn), Me.dt740_088.Dich_CSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Dich_CSColumn), value, Me.dt740_088.Dich_CSColumn.ColumnName)
            End Set
        End Property

        Public Property Archivio_CS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Archivio_CSColumn), Me.dt740_088.Archivio_CSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Archivio_CSColumn), value, Me.dt740_088.Archivio_CSColumn.ColumnName)
            End Set
        End Property

        Public Property Rettificativa730() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.Rettificativa730Column), Me.dt740_088.Rettificativa730Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox((String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Rettificativa730 della tabella 740_088", value.ToString)))
                Else
                    Me.SetField(Me(Me.dt740_088.Rettificativa730Column), value, Me.dt740_088.Rettificativa730Column.ColumnName)
                End If
            End Set
        End Property

    End Class

End Class
