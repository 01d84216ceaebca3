Option Strict Off
Option Explicit On

Partial Public Class ds740_088
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_088Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property NumCR_XII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumCR_XIIColumn), Me.dt740_088.NumCR_XIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumCR_XIIColumn), value, Me.dt740_088.NumCR_XIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumD() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumDColumn), Me.dt740_088.NumDColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumDColumn), value, Me.dt740_088.NumDColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumE() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumEColumn), Me.dt740_088.NumEColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumEColumn), value, Me.dt740_088.NumEColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumF() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumFColumn), Me.dt740_088.NumFColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumFColumn), value, Me.dt740_088.NumFColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumG() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumGColumn), Me.dt740_088.NumGColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumGColumn), value, Me.dt740_088.NumGColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumH() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumHColumn), Me.dt740_088.NumHColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumHColumn), value, Me.dt740_088.NumHColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumHSezI() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumHSezIColumn), Me.dt740_088.NumHSezIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumHSezIColumn), value, Me.dt740_088.NumHSezIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumHSezII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumHSezIIColumn), Me.dt740_088.NumHSezIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumHSezIIColumn), value, Me.dt740_088.NumHSezIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumL() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumLColumn), Me.dt740_088.NumLColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumLColumn), value, Me.dt740_088.NumLColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumL1() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL1Column), Me.dt740_088.NumL1Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL1Column), value, Me.dt740_088.NumL1Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL2() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL2Column), Me.dt740_088.NumL2Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL2Column), value, Me.dt740_088.NumL2Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL4() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL4Column), Me.dt740_088.NumL4Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL4Column), value, Me.dt740_088.NumL4Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL10() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL10Column), Me.dt740_088.NumL10Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL10Column), value, Me.dt740_088.NumL10Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL14() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL14Column), Me.dt740_088.NumL14Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL14Column), value, Me.dt740_088.NumL14Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL15() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL15Column), Me.dt740_088.NumL15Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL15Column), value, Me.dt740_088.NumL15Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL16() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL16Column), Me.dt740_088.NumL16Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL16Column), value, Me.dt740_088.NumL16Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL25() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL25Column), Me.dt740_088.NumL25Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL25Column), value, Me.dt740_088.NumL25Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL26() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL26Column), Me.dt740_088.NumL26Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL26Column), value, Me.dt740_088.NumL26Column.ColumnName)
            End Set
        End Property
        
        Public Property NumL27() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumL27Column), Me.dt740_088.NumL27Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumL27Column), value, Me.dt740_088.NumL27Column.ColumnName)
            End Set
        End Property
        
        Public Property NumM() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMColumn), Me.dt740_088.NumMColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMColumn), value, Me.dt740_088.NumMColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM33() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMSez_RM33Column), Me.dt740_088.NumMSez_RM33Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMSez_RM33Column), value, Me.dt740_088.NumMSez_RM33Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM61() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMSez_RM61Column), Me.dt740_088.NumMSez_RM61Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMSez_RM61Column), value, Me.dt740_088.NumMSez_RM61Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_IIIB() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMSez_IIIBColumn), Me.dt740_088.NumMSez_IIIBColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMSez_IIIBColumn), value, Me.dt740_088.NumMSez_IIIBColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM81() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMSez_RM81Column), Me.dt740_088.NumMSez_RM81Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMSez_RM81Column), value, Me.dt740_088.NumMSez_RM81Column.ColumnName)
            End Set
        End Property
        
        Public Property NumMSez_RM82() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumMSez_RM82Column), Me.dt740_088.NumMSez_RM82Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumMSez_RM82Column), value, Me.dt740_088.NumMSez_RM82Column.ColumnName)
            End Set
        End Property
        
        Public Property NumQ() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumQColumn), Me.dt740_088.NumQColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumQColumn), value, Me.dt740_088.NumQColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumQSezIII() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumQSezIIIColumn), Me.dt740_088.NumQSezIIIColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumQSezIIIColumn), value, Me.dt740_088.NumQSezIIIColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumR() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumRColumn), Me.dt740_088.NumRColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumRColumn), value, Me.dt740_088.NumRColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumSColumn), Me.dt740_088.NumSColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumSColumn), value, Me.dt740_088.NumSColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_D() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_DColumn), Me.dt740_088.NumS_DColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_DColumn), value, Me.dt740_088.NumS_DColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_E() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_EColumn), Me.dt740_088.NumS_EColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_EColumn), value, Me.dt740_088.NumS_EColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_FColumn), Me.dt740_088.NumS_FColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_FColumn), value, Me.dt740_088.NumS_FColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_GColumn), Me.dt740_088.NumS_GColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_GColumn), value, Me.dt740_088.NumS_GColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_H() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_HColumn), Me.dt740_088.NumS_HColumn.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_HColumn), value, Me.dt740_088.NumS_HColumn.ColumnName)
            End Set
        End Property
        
        Public Property NumS_F_RS23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_F_RS23Column), Me.dt740_088.NumS_F_RS23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_F_RS23Column), value, Me.dt740_088.NumS_F_RS23Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_G_RS22() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_G_RS22Column), Me.dt740_088.NumS_G_RS22Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_G_RS22Column), value, Me.dt740_088.NumS_G_RS22Column.ColumnName)
            End Set
        End Property
        
        Public Property NumS_H_RS23() As Short
            Get
                Return Me.GetFieldShort(Me(Me.dt740_088.NumS_H_RS23Column), Me.dt740_088.NumS_H_RS23Column.ColumnName)
            End Get
            Set
                Me.SetField(Me(Me.dt740_088.NumS_H_RS23Column), value, Me.dt740_088.NumS_H_RS23Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
