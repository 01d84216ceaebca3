Option Strict Off
Option Explicit On

Partial Public Class dsTraIva_Dichiarazione
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase

    Partial Public Class _IVA_088Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase

        Public Property NomeInt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.NomeIntColumn), Me.dtIVA_088.NomeIntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.NomeIntColumn), value, Me.dtIVA_088.NomeIntColumn.ColumnName)
            End Set
        End Property

        Public Property FirmaInt() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.FirmaIntColumn), Me.dtIVA_088.FirmaIntColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|1".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna FirmaInt della tabella IVA_088", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.FirmaIntColumn), value, Me.dtIVA_088.FirmaIntColumn.ColumnName)
            End Set
        End Property

        Public Property TitoloInt() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.TitoloIntColumn), Me.dtIVA_088.TitoloIntColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.TitoloIntColumn), value, Me.dtIVA_088.TitoloIntColumn.ColumnName)
            End Set
        End Property

        Public Property Calcolo_Altri() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.Calcolo_AltriColumn), Me.dtIVA_088.Calcolo_AltriColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.Calcolo_AltriColumn), value, Me.dtIVA_088.Calcolo_AltriColumn.ColumnName)
            End Set
        End Property

        Public Property DicCompilata() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.DicCompilataColumn), Me.dtIVA_088.DicCompilataColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.DicCompilataColumn), value, Me.dtIVA_088.DicCompilataColumn.ColumnName)
            End Set
        End Property

        Public Property Infedele() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.InfedeleColumn), Me.dtIVA_088.InfedeleColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                If Not ("0|6|7|8|1|2|3|4|5".Contains(value.ToString)) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna Infedele della tabella IVA_088", value.ToString))
                    Exit Property
                End If
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.InfedeleColumn), value, Me.dtIVA_088.InfedeleColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggi() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiColumn), Me.dtIVA_088.StatoMessaggiColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiColumn), value, Me.dtIVA_088.StatoMessaggiColumn.ColumnName)
            End Set
        End Property

        Public Property Var_DataAntiE() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.Var_DataAntiEColumn), Me.dtIVA_088.Var_DataAntiEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.Var_DataAntiEColumn), value, Me.dtIVA_088.Var_DataAntiEColumn.ColumnName)
            End Set
        End Property

        Public Property Var_OraAntiE() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.Var_OraAntiEColumn), Me.dtIVA_088.Var_OraAntiEColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.Var_OraAntiEColumn), value, Me.dtIVA_088.Var_OraAntiEColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldN() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.C_OldNColumn), Me.dtIVA_088.C_OldNColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.C_OldNColumn), value, Me.dtIVA_088.C_OldNColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldM() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.C_OldMColumn), Me.dtIVA_088.C_OldMColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.C_OldMColumn), value, Me.dtIVA_088.C_OldMColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldG() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.C_OldGColumn), Me.dtIVA_088.C_OldGColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.C_OldGColumn), value, Me.dtIVA_088.C_OldGColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldQ() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.C_OldQColumn), Me.dtIVA_088.C_OldQColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.C_OldQColumn), value, Me.dtIVA_088.C_OldQColumn.ColumnName)
            End Set
        End Property

        Public Property C_OldP() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.C_OldPColumn), Me.dtIVA_088.C_OldPColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.C_OldPColumn), value, Me.dtIVA_088.C_OldPColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarVXdaF24() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.DatVarVXdaF24Column), Me.dtIVA_088.DatVarVXdaF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.DatVarVXdaF24Column), value, Me.dtIVA_088.DatVarVXdaF24Column.ColumnName)
            End Set
        End Property

        Public Property OraVarVXdaF24() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.OraVarVXdaF24Column), Me.dtIVA_088.OraVarVXdaF24Column.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.OraVarVXdaF24Column), value, Me.dtIVA_088.OraVarVXdaF24Column.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiANA() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiANAColumn), Me.dtIVA_088.StatoMessaggiANAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiANAColumn), value, Me.dtIVA_088.StatoMessaggiANAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiIMP() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiIMPColumn), Me.dtIVA_088.StatoMessaggiIMPColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiIMPColumn), value, Me.dtIVA_088.StatoMessaggiIMPColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVA() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVAColumn), Me.dtIVA_088.StatoMessaggiVAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVAColumn), value, Me.dtIVA_088.StatoMessaggiVAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVC() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVCColumn), Me.dtIVA_088.StatoMessaggiVCColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVCColumn), value, Me.dtIVA_088.StatoMessaggiVCColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVD() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVDColumn), Me.dtIVA_088.StatoMessaggiVDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVDColumn), value, Me.dtIVA_088.StatoMessaggiVDColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVE() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVEColumn), Me.dtIVA_088.StatoMessaggiVEColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVEColumn), value, Me.dtIVA_088.StatoMessaggiVEColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVF() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVFColumn), Me.dtIVA_088.StatoMessaggiVFColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVFColumn), value, Me.dtIVA_088.StatoMessaggiVFColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVG() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVGColumn), Me.dtIVA_088.StatoMessaggiVGColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVGColumn), value, Me.dtIVA_088.StatoMessaggiVGColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVH() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVHColumn), Me.dtIVA_088.StatoMessaggiVHColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVHColumn), value, Me.dtIVA_088.StatoMessaggiVHColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVK() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVKColumn), Me.dtIVA_088.StatoMessaggiVKColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVKColumn), value, Me.dtIVA_088.StatoMessaggiVKColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVL_VX() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVL_VXColumn), Me.dtIVA_088.StatoMessaggiVL_VXColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVL_VXColumn), value, Me.dtIVA_088.StatoMessaggiVL_VXColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVN() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVNColumn), Me.dtIVA_088.StatoMessaggiVNColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVNColumn), value, Me.dtIVA_088.StatoMessaggiVNColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVS() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVSColumn), Me.dtIVA_088.StatoMessaggiVSColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVSColumn), value, Me.dtIVA_088.StatoMessaggiVSColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVT() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVTColumn), Me.dtIVA_088.StatoMessaggiVTColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVTColumn), value, Me.dtIVA_088.StatoMessaggiVTColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiVV_VZ() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiVV_VZColumn), Me.dtIVA_088.StatoMessaggiVV_VZColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiVV_VZColumn), value, Me.dtIVA_088.StatoMessaggiVV_VZColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiA() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiAColumn), Me.dtIVA_088.StatoMessaggiAColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiAColumn), value, Me.dtIVA_088.StatoMessaggiAColumn.ColumnName)
            End Set
        End Property

        Public Property StatoMessaggiD() As Short
            Get
                Return MyBase.GetFieldShort(MyBase.Item(Me.dtIVA_088.StatoMessaggiDColumn), Me.dtIVA_088.StatoMessaggiDColumn.ColumnName)
            End Get
            Set(ByVal value As Short)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.StatoMessaggiDColumn), value, Me.dtIVA_088.StatoMessaggiDColumn.ColumnName)
            End Set
        End Property

        Public Property DatVarImpCaFi() As String
            Get
                Return MyBase.GetFieldString(MyBase.Item(Me.dtIVA_088.DatVarImpCaFiColumn), Me.dtIVA_088.DatVarImpCaFiColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                MyBase.SetField(MyBase.Item(Me.dtIVA_088.DatVarImpCaFiColumn), value, Me.dtIVA_088.DatVarImpCaFiColumn.ColumnName)
            End Set
        End Property
    End Class

End Class
