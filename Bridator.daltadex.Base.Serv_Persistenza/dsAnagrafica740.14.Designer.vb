Partial Public Class dsAnagrafica740
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property Old_Q() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_QColumn), Me.dt740_088.Old_QColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_QColumn), value, Me.dt740_088.Old_QColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_R() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_RColumn), Me.dt740_088.Old_RColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_RColumn), value, Me.dt740_088.Old_RColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_S() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_SColumn), Me.dt740_088.Old_SColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_SColumn), value, Me.dt740_088.Old_SColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_T() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_TColumn), Me.dt740_088.Old_TColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_TColumn), value, Me.dt740_088.Old_TColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_U() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_UColumn), Me.dt740_088.Old_UColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_UColumn), value, Me.dt740_088.Old_UColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_W() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_WColumn), Me.dt740_088.Old_WColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_WColumn), value, Me.dt740_088.Old_WColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_X() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_XColumn), Me.dt740_088.Old_XColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_XColumn), value, Me.dt740_088.Old_XColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_Ivs() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_IvsColumn), Me.dt740_088.Old_IvsColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_IvsColumn), value, Me.dt740_088.Old_IvsColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_ConPro() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_ConProColumn), Me.dt740_088.Old_ConProColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_ConProColumn), value, Me.dt740_088.Old_ConProColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_FC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_FCColumn), Me.dt740_088.Old_FCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_FCColumn), value, Me.dt740_088.Old_FCColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_CE() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_CEColumn), Me.dt740_088.Old_CEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_CEColumn), value, Me.dt740_088.Old_CEColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_Comp() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_CompColumn), Me.dt740_088.Old_CompColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_CompColumn), value, Me.dt740_088.Old_CompColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_LM() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_LMColumn), Me.dt740_088.Old_LMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_LMColumn), value, Me.dt740_088.Old_LMColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_Autocerti() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_AutocertiColumn), Me.dt740_088.Old_AutocertiColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_AutocertiColumn), value, Me.dt740_088.Old_AutocertiColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_VO() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_VOColumn), Me.dt740_088.Old_VOColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_VOColumn), value, Me.dt740_088.Old_VOColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_DI() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_DIColumn), Me.dt740_088.Old_DIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_DIColumn), value, Me.dt740_088.Old_DIColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_xMille() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_xMilleColumn), Me.dt740_088.Old_xMilleColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_xMilleColumn), value, Me.dt740_088.Old_xMilleColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_TR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_TRColumn), Me.dt740_088.Old_TRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_TRColumn), value, Me.dt740_088.Old_TRColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_DirCam() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_DirCamColumn), Me.dt740_088.Old_DirCamColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_DirCamColumn), value, Me.dt740_088.Old_DirCamColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_LC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_LCColumn), Me.dt740_088.Old_LCColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_LCColumn), value, Me.dt740_088.Old_LCColumn.ColumnName)
            End Set
        End Property
        
        Public Property Old_NR() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Old_NRColumn), Me.dt740_088.Old_NRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Old_NRColumn), value, Me.dt740_088.Old_NRColumn.ColumnName)
            End Set
        End Property
        
        Public Property CompEC() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.CompECColumn), Me.dt740_088.CompECColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.CompECColumn), value, Me.dt740_088.CompECColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumModErrCont() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumModErrContColumn), Me.dt740_088.NumModErrContColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumModErrContColumn), value, Me.dt740_088.NumModErrContColumn.ColumnName)
            End Set
        End Property
        
        Public Property ImpTelem() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.ImpTelemColumn), Me.dt740_088.ImpTelemColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.ImpTelemColumn), value, Me.dt740_088.ImpTelemColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichStudiChiusa() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DichStudiChiusaColumn), Me.dt740_088.DichStudiChiusaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DichStudiChiusaColumn), value, Me.dt740_088.DichStudiChiusaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichStudiAnamalia() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DichStudiAnamaliaColumn), Me.dt740_088.DichStudiAnamaliaColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DichStudiAnamaliaColumn), value, Me.dt740_088.DichStudiAnamaliaColumn.ColumnName)
            End Set
        End Property
        
        Public Property DichStudiStampata() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DichStudiStampataColumn), Me.dt740_088.DichStudiStampataColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DichStudiStampataColumn), value, Me.dt740_088.DichStudiStampataColumn.ColumnName)
            End Set
        End Property
        
        Public Property Scelta2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.Scelta2Column), Me.dt740_088.Scelta2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.Scelta2Column), value, Me.dt740_088.Scelta2Column.ColumnName)
            End Set
        End Property
        
        Public Property DescrScelta2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DescrScelta2Column), Me.dt740_088.DescrScelta2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DescrScelta2Column), value, Me.dt740_088.DescrScelta2Column.ColumnName)
            End Set
        End Property
        
        Public Property SceltaAnomalie2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.SceltaAnomalie2Column), Me.dt740_088.SceltaAnomalie2Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3|4".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna SceltaAnomalie2 della tabella 740_088", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_088.SceltaAnomalie2Column), value, Me.dt740_088.SceltaAnomalie2Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property TipoPres2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.TipoPres2Column), Me.dt740_088.TipoPres2Column.ColumnName)
            End Get
            Set
                If Not "0|1|2|3".Contains(value.ToString) Then
                    MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna TipoPres2 della tabella 740_088", value.ToString))
                Else
                    Me.SetField(Me(Me.dt740_088.TipoPres2Column), value, Me.dt740_088.TipoPres2Column.ColumnName)
                End If
            End Set
        End Property
        
        Public Property NumProtTel1_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NumProtTel1_2Column), Me.dt740_088.NumProtTel1_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumProtTel1_2Column), value, Me.dt740_088.NumProtTel1_2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumProtTel2_2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.NumProtTel2_2Column), Me.dt740_088.NumProtTel2_2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumProtTel2_2Column), value, Me.dt740_088.NumProtTel2_2Column.ColumnName)
            End Set
        End Property
        
        Public Property GiaScar2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.GiaScar2Column), Me.dt740_088.GiaScar2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.GiaScar2Column), value, Me.dt740_088.GiaScar2Column.ColumnName)
            End Set
        End Property
        
        Public Property DatPresenta2() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DatPresenta2Column), Me.dt740_088.DatPresenta2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DatPresenta2Column), value, Me.dt740_088.DatPresenta2Column.ColumnName)
            End Set
        End Property
        
        Public Property DichOrdInt730() As String
            Get
                Return Me.GetFieldString(Me(Me.dt740_088.DichOrdInt730Column), Me.dt740_088.DichOrdInt730Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.DichOrdInt730Column), value, Me.dt740_088.DichOrdInt730Column.ColumnName)
            End Set
        End Property
    End Class
    
End Class
