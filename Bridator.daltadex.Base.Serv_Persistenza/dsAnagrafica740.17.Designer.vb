Partial Public Class dsAnagrafica740
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property CompIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompIntCorrColumn), Me.dt740_088.CompIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.CompIntCorrColumn), value, Me.dt740_088.CompIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property RichIntCorr() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.RichIntCorrColumn), Me.dt740_088.RichIntCorrColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.RichIntCorrColumn), value, Me.dt740_088.RichIntCorrColumn.ColumnName)
            End Set
        End Property
        
        Public Property ConsideraVersato() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.ConsideraVersatoColumn), Me.dt740_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.ConsideraVersatoColumn), value, Me.dt740_088.ConsideraVersatoColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarAccRidPrev() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarAccRidPrevColumn), Me.dt740_088.DatVarAccRidPrevColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DatVarAccRidPrevColumn), value, Me.dt740_088.DatVarAccRidPrevColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarAccRidPrev() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarAccRidPrevColumn), Me.dt740_088.OraVarAccRidPrevColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.OraVarAccRidPrevColumn), value, Me.dt740_088.OraVarAccRidPrevColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS490() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS490Column), Me.dt740_088.NumS_RighiS490Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_RighiS490Column), value, Me.dt740_088.NumS_RighiS490Column.ColumnName)
            End Set
        End Property
        
        Public Property PresVistoSuperBonus() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.PresVistoSuperBonusColumn), Me.dt740_088.PresVistoSuperBonusColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.PresVistoSuperBonusColumn), value, Me.dt740_088.PresVistoSuperBonusColumn.ColumnName)
            End Set
        End Property
        
        Public Property FlagEsoneroVistoConf() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.FlagEsoneroVistoConfColumn), Me.dt740_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.FlagEsoneroVistoConfColumn), value, Me.dt740_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property EsoneroVistoConf() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.EsoneroVistoConfColumn), Me.dt740_088.EsoneroVistoConfColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.EsoneroVistoConfColumn), value, Me.dt740_088.EsoneroVistoConfColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiPatentBox() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiPatentBoxColumn), Me.dt740_088.NumS_RighiPatentBoxColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_RighiPatentBoxColumn), value, Me.dt740_088.NumS_RighiPatentBoxColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS147() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS147Column), Me.dt740_088.NumS_RighiS147Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_RighiS147Column), value, Me.dt740_088.NumS_RighiS147Column.ColumnName)
            End Set
        End Property
        
        Public Property DataAcc() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DataAccColumn), Me.dt740_088.DataAccColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DataAccColumn), value, Me.dt740_088.DataAccColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarImpPDSColumn), Me.dt740_088.DatVarImpPDSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DatVarImpPDSColumn), value, Me.dt740_088.DatVarImpPDSColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarImpPDS() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarImpPDSColumn), Me.dt740_088.OraVarImpPDSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.OraVarImpPDSColumn), value, Me.dt740_088.OraVarImpPDSColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSYes() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpPDSYesColumn), Me.dt740_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpPDSYesColumn), value, Me.dt740_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSNo() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpPDSNoColumn), Me.dt740_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpPDSNoColumn), value, Me.dt740_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Set
        End Property
        
        Public Property ChkLst_ImpPDSUnNec() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ChkLst_ImpPDSUnNecColumn), Me.dt740_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ChkLst_ImpPDSUnNecColumn), value, Me.dt740_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpPDSEseguito() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ImpPDSEseguitoColumn), Me.dt740_088.ImpPDSEseguitoColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.ImpPDSEseguitoColumn), value, Me.dt740_088.ImpPDSEseguitoColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_RighiS37c20() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_RighiS37c20Column), Me.dt740_088.NumS_RighiS37c20Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_RighiS37c20Column), value, Me.dt740_088.NumS_RighiS37c20Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchModRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoArchModReddColumn), Me.dt740_088.StatoArchModReddColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchModRedd della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.StatoArchModReddColumn), value, Me.dt740_088.StatoArchModReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchImpRedd() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoArchImpReddColumn), Me.dt740_088.StatoArchImpReddColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchImpRedd della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.StatoArchImpReddColumn), value, Me.dt740_088.StatoArchImpReddColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchProsp() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoArchProspColumn), Me.dt740_088.StatoArchProspColumn.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchProsp della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.StatoArchProspColumn), value, Me.dt740_088.StatoArchProspColumn.ColumnName)
            End Set
        End Property
        
        Public Property DatVarArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatVarArchColumn), Me.dt740_088.DatVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DatVarArchColumn), value, Me.dt740_088.DatVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property OraVarArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.OraVarArchColumn), Me.dt740_088.OraVarArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.OraVarArchColumn), value, Me.dt740_088.OraVarArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property SiglaOpArch() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.SiglaOpArchColumn), Me.dt740_088.SiglaOpArchColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.SiglaOpArchColumn), value, Me.dt740_088.SiglaOpArchColumn.ColumnName)
            End Set
        End Property
        
        Public Property Pubblica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.PubblicaColumn), Me.dt740_088.PubblicaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.PubblicaColumn), value, Me.dt740_088.PubblicaColumn.ColumnName)
            End Set
        End Property
        
        Public Property Notifica() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NotificaColumn), Me.dt740_088.NotificaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.NotificaColumn), value, Me.dt740_088.NotificaColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_ZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_ZESColumn), Me.dt740_088.NumS_F_ZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_F_ZESColumn), value, Me.dt740_088.NumS_F_ZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_ZES() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_ZESColumn), Me.dt740_088.NumS_G_ZESColumn.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumS_G_ZESColumn), value, Me.dt740_088.NumS_G_ZESColumn.ColumnName)
            End Set
        End Property
        
        Public Property StatoArch258() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoArch258Column), Me.dt740_088.StatoArch258Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArch258 della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.StatoArch258Column), value, Me.dt740_088.StatoArch258Column.ColumnName)
            End Set
        End Property
        
        Public Property StatoArchImp258() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.StatoArchImp258Column), Me.dt740_088.StatoArchImp258Column.ColumnName)
            End Get
            Set
                If Not "0|1".Contains(value.ToString()) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchImp258 della tabella 740_088", value.ToString()))
                    Return
                End If
                Me.SetField(Of Short)(Me(Me.dt740_088.StatoArchImp258Column), value, Me.dt740_088.StatoArchImp258Column.ColumnName)
            End Set
        End Property
        
        Public Property DichTrasf730() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DichTrasf730Column), Me.dt740_088.DichTrasf730Column.ColumnName)
            End Get
            Set
                Me.SetField(Of String)(Me(Me.dt740_088.DichTrasf730Column), value, Me.dt740_088.DichTrasf730Column.ColumnName)
            End Set
        End Property
        
        Public Property NumIns_RC16() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumIns_RC16Column), Me.dt740_088.NumIns_RC16Column.ColumnName)
            End Get
            Set
                Me.SetField(Of Short)(Me(Me.dt740_088.NumIns_RC16Column), value, Me.dt740_088.NumIns_RC16Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
