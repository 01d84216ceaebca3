Partial Public Class ds740_006
    Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_006Row
        Inherits Global.Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        Public Property C9AttAgri_ENC() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C9AttAgri_ENCColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.C9AttAgri_ENCColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C9AttAgri_ENCColumn
                MyBase.SetField(Me(column), value, Me.dt740_006.C9AttAgri_ENCColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C9AttAgri_ENC(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C9AttAgri_ENCColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.C9AttAgri_ENCColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property C10CompNeg_PF() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C10CompNeg_PFColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.C10CompNeg_PFColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C10CompNeg_PFColumn
                MyBase.SetField(Me(column), value, Me.dt740_006.C10CompNeg_PFColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property C10CompNeg_PF(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.C10CompNeg_PFColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.C10CompNeg_PFColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property IrapVirtuale10() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.IrapVirtuale10Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.IrapVirtuale10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.IrapVirtuale10Column
                MyBase.SetField(Me(column), value, Me.dt740_006.IrapVirtuale10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property IrapVirtuale10(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.IrapVirtuale10Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.IrapVirtuale10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarbMan() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbManColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.DedCarbManColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbManColumn
                MyBase.SetField(Me(column), value, Me.dt740_006.DedCarbManColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarbMan(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbManColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.DedCarbManColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property DedCarb() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.DedCarbColumn.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbColumn
                MyBase.SetField(Me(column), value, Me.dt740_006.DedCarbColumn.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property DedCarb(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.DedCarbColumn
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.DedCarbColumn.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDivSucc99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDivSucc99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDivSucc99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDivSucc99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDivSucc99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDivSucc99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDivSucc99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDivSucc99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property EntiFin99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.EntiFin99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.EntiFin99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.EntiFin99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.EntiFin99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property EntiFin99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.EntiFin99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.EntiFin99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniMat99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniMat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniMat99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniMat99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.RecFiscBeniMat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniMat99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniMat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniMat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniNoMat99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniNoMat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniNoMat99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniNoMat99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.RecFiscBeniNoMat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniNoMat99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniNoMat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniNoMat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property RecFiscBeniGrat99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniGrat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniGrat99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniGrat99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.RecFiscBeniGrat99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property RecFiscBeniGrat99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.RecFiscBeniGrat99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.RecFiscBeniGrat99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property CreImp99() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.CreImp99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.CreImp99Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.CreImp99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.CreImp99Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property CreImp99(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.CreImp99Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.CreImp99Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property NumGGCom99() As Short
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.NumGGCom99Column
                Return MyBase.GetFieldShort(Me(column), Me.dt740_006.NumGGCom99Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.NumGGCom99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.NumGGCom99Column.ColumnName)
            End Set
        End Property
        
        Public Property NumGGIta99() As Short
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.NumGGIta99Column
                Return MyBase.GetFieldShort(Me(column), Me.dt740_006.NumGGIta99Column.ColumnName)
            End Get
            Set(ByVal value As Short)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.NumGGIta99Column
                MyBase.SetField(Me(column), value, Me.dt740_006.NumGGIta99Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimCod01() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod01Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod01Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod01Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod01Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal01() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal01Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal01Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal01Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal01Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal01(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal01Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal01Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod03() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod03Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod03Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod03Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod03Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal03() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal03Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal03Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal03Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal03Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal03(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal03Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal03Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod04() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod04Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod04Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod04Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod04Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal04() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal04Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal04Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal04Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal04Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal04(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal04Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal04Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod05() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod05Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod05Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod05Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod05Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal05() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal05Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal05Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal05Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal05Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal05(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal05Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal05Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod06() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod06Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod06Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod06Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod06Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal06() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal06Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal06Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal06Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal06Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal06(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal06Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal06Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod10() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod10Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod10Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod10Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod10Column.ColumnName)
            End Set
        End Property
        
        Public Property VarDimVal10() As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal10Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal10Column.ColumnName, False)
            End Get
            Set(ByVal value As Long)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal10Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimVal10Column.ColumnName)
            End Set
        End Property
        
        Public ReadOnly Property VarDimVal10(ByVal bolNegative As Boolean) As Long
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimVal10Column
                Return MyBase.GetFieldlong(Me(column), Me.dt740_006.VarDimVal10Column.ColumnName, bolNegative)
            End Get
        End Property
        
        Public Property VarDimCod12() As String
            Get
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod12Column
                Return MyBase.GetFieldString(Me(column), Me.dt740_006.VarDimCod12Column.ColumnName)
            End Get
            Set(ByVal value As String)
                Dim column As Global.System.Data.DataColumn = Me.dt740_006.VarDimCod12Column
                MyBase.SetField(Me(column), value, Me.dt740_006.VarDimCod12Column.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
