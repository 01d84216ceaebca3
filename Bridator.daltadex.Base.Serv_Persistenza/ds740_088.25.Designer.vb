Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property RichIntCorr() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.RichIntCorrColumn), dt740_088.RichIntCorrColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.RichIntCorrColumn), Value, dt740_088.RichIntCorrColumn.ColumnName)
            End Set
        End Property

        Public Property ConsideraVersato() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.ConsideraVersatoColumn), dt740_088.ConsideraVersatoColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna ConsideraVersato della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.ConsideraVersatoColumn), Value, dt740_088.ConsideraVersatoColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatVarAccRidPrev() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.DatVarAccRidPrevColumn), dt740_088.DatVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.DatVarAccRidPrevColumn), Value, dt740_088.DatVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarAccRidPrev() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.OraVarAccRidPrevColumn), dt740_088.OraVarAccRidPrevColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.OraVarAccRidPrevColumn), Value, dt740_088.OraVarAccRidPrevColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_RighiS490() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_RighiS490Column), dt740_088.NumS_RighiS490Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_RighiS490Column), Value, dt740_088.NumS_RighiS490Column.ColumnName)
            End Set
        End Property

        Public Property PresVistoSuperBonus() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.PresVistoSuperBonusColumn), dt740_088.PresVistoSuperBonusColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.PresVistoSuperBonusColumn), Value, dt740_088.PresVistoSuperBonusColumn.ColumnName)
            End Set
        End Property

        Public Property FlagEsoneroVistoConf() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.FlagEsoneroVistoConfColumn), dt740_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.FlagEsoneroVistoConfColumn), Value, dt740_088.FlagEsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        Public Property EsoneroVistoConf() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.EsoneroVistoConfColumn), dt740_088.EsoneroVistoConfColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.EsoneroVistoConfColumn), Value, dt740_088.EsoneroVistoConfColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_RighiPatentBox() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_RighiPatentBoxColumn), dt740_088.NumS_RighiPatentBoxColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_RighiPatentBoxColumn), Value, dt740_088.NumS_RighiPatentBoxColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_RighiS147() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_RighiS147Column), dt740_088.NumS_RighiS147Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_RighiS147Column), Value, dt740_088.NumS_RighiS147Column.ColumnName)
            End Set
        End Property

        Public Property DataAcc() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.DataAccColumn), dt740_088.DataAccColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.DataAccColumn), Value, dt740_088.DataAccColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarImpPDS() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.DatVarImpPDSColumn), dt740_088.DatVarImpPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.DatVarImpPDSColumn), Value, dt740_088.DatVarImpPDSColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarImpPDS() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.OraVarImpPDSColumn), dt740_088.OraVarImpPDSColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.OraVarImpPDSColumn), Value, dt740_088.OraVarImpPDSColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpPDSYes() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.ChkLst_ImpPDSYesColumn), dt740_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.ChkLst_ImpPDSYesColumn), Value, dt740_088.ChkLst_ImpPDSYesColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpPDSNo() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.ChkLst_ImpPDSNoColumn), dt740_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.ChkLst_ImpPDSNoColumn), Value, dt740_088.ChkLst_ImpPDSNoColumn.ColumnName)
            End Set
        End Property

        Public Property ChkLst_ImpPDSUnNec() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.ChkLst_ImpPDSUnNecColumn), dt740_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.ChkLst_ImpPDSUnNecColumn), Value, dt740_088.ChkLst_ImpPDSUnNecColumn.ColumnName)
            End Set
        End Property

        Public Property ImpPDSEseguito() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.ImpPDSEseguitoColumn), dt740_088.ImpPDSEseguitoColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.ImpPDSEseguitoColumn), Value, dt740_088.ImpPDSEseguitoColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_RighiS37c20() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_RighiS37c20Column), dt740_088.NumS_RighiS37c20Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_RighiS37c20Column), Value, dt740_088.NumS_RighiS37c20Column.ColumnName)
            End Set
        End Property

        Public Property StatoArchModRedd() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.StatoArchModReddColumn), dt740_088.StatoArchModReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchModRedd della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.StatoArchModReddColumn), Value, dt740_088.StatoArchModReddColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property StatoArchImpRedd() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.StatoArchImpReddColumn), dt740_088.StatoArchImpReddColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchImpRedd della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.StatoArchImpReddColumn), Value, dt740_088.StatoArchImpReddColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property StatoArchProsp() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.StatoArchProspColumn), dt740_088.StatoArchProspColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchProsp della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.StatoArchProspColumn), Value, dt740_088.StatoArchProspColumn.ColumnName)
                End If
            End Set
        End Property

        Public Property DatVarArch() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.DatVarArchColumn), dt740_088.DatVarArchColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.DatVarArchColumn), Value, dt740_088.DatVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property OraVarArch() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.OraVarArchColumn), dt740_088.OraVarArchColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.OraVarArchColumn), Value, dt740_088.OraVarArchColumn.ColumnName)
            End Set
        End Property

        Public Property SiglaOpArch() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.SiglaOpArchColumn), dt740_088.SiglaOpArchColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.SiglaOpArchColumn), Value, dt740_088.SiglaOpArchColumn.ColumnName)
            End Set
        End Property

        Public Property Pubblica() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.PubblicaColumn), dt740_088.PubblicaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.PubblicaColumn), Value, dt740_088.PubblicaColumn.ColumnName)
            End Set
        End Property

        Public Property Notifica() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.NotificaColumn), dt740_088.NotificaColumn.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.NotificaColumn), Value, dt740_088.NotificaColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_F_ZES() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_F_ZESColumn), dt740_088.NumS_F_ZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_F_ZESColumn), Value, dt740_088.NumS_F_ZESColumn.ColumnName)
            End Set
        End Property

        Public Property NumS_G_ZES() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_G_ZESColumn), dt740_088.NumS_G_ZESColumn.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_G_ZESColumn), Value, dt740_088.NumS_G_ZESColumn.ColumnName)
            End Set
        End Property

        Public Property StatoArch258() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.StatoArch258Column), dt740_088.StatoArch258Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArch258 della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.StatoArch258Column), Value, dt740_088.StatoArch258Column.ColumnName)
                End If
            End Set
        End Property

        Public Property StatoArchImp258() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.StatoArchImp258Column), dt740_088.StatoArchImp258Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                If "0|1".Contains(Value.ToString) = False Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna StatoArchImp258 della tabella 740_088", Value.ToString))
                Else
                    MyBase.SetField(Of Short)(Me(dt740_088.StatoArchImp258Column), Value, dt740_088.StatoArchImp258Column.ColumnName)
                End If
            End Set
        End Property

        Public Property DichTrasf730() As String
            Get
                Return MyBase.GetFieldString(Me(dt740_088.DichTrasf730Column), dt740_088.DichTrasf730Column.ColumnName)
            End Get
            Set(ByVal Value As String)
                MyBase.SetField(Of String)(Me(dt740_088.DichTrasf730Column), Value, dt740_088.DichTrasf730Column.ColumnName)
            End Set
        End Property

        Public Property NumIns_RC16() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumIns_RC16Column), dt740_088.NumIns_RC16Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumIns_RC16Column), Value, dt740_088.NumIns_RC16Column.ColumnName)
            End Set
        End Property

        Public Property NumS_RighiS494() As Short
            Get
                Return MyBase.GetFieldShort(Me(dt740_088.NumS_RighiS494Column), dt740_088.NumS_RighiS494Column.ColumnName)
            End Get
            Set(ByVal Value As Short)
                MyBase.SetField(Of Short)(Me(dt740_088.NumS_RighiS494Column), Value, dt740_088.NumS_RighiS494Column.ColumnName)
            End Set
        End Property

    End Class

End Class
