Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_054
    Inherits DataSetBase

    Partial Public Class _740_054Row
        Inherits DataRowBase

        Public ReadOnly Property TotCod1_II_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotCod1_II_IresColumn), Me.dt740_054.TotCod1_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotC1Perd_II_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotC1Perd_II_IresColumn), Me.dt740_054.TotC1Perd_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.TotC1Perd_II_IresColumn), value, Me.dt740_054.TotC1Perd_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotC1Perd_II_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotC1Perd_II_IresColumn), Me.dt740_054.TotC1Perd_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotPerPar_II_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotPerPar_II_IresColumn), Me.dt740_054.TotPerPar_II_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.TotPerPar_II_IresColumn), value, Me.dt740_054.TotPerPar_II_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotPerPar_II_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotPerPar_II_IresColumn), Me.dt740_054.TotPerPar_II_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotProvNolOccI_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOccI_IresColumn), Me.dt740_054.TotProvNolOccI_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.TotProvNolOccI_IresColumn), value, Me.dt740_054.TotProvNolOccI_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotProvNolOccI_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOccI_IresColumn), Me.dt740_054.TotProvNolOccI_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotProvNolOccII_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOccII_IresColumn), Me.dt740_054.TotProvNolOccII_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.TotProvNolOccII_IresColumn), value, Me.dt740_054.TotProvNolOccII_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotProvNolOccII_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOccII_IresColumn), Me.dt740_054.TotProvNolOccII_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property TotProvNolOcc_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOcc_IresColumn), Me.dt740_054.TotProvNolOcc_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.TotProvNolOcc_IresColumn), value, Me.dt740_054.TotProvNolOcc_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property TotProvNolOcc_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.TotProvNolOcc_IresColumn), Me.dt740_054.TotProvNolOcc_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7ReddMin_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H7ReddMin_IresColumn), Me.dt740_054.H7ReddMin_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H7ReddMin_IresColumn), value, Me.dt740_054.H7ReddMin_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7ReddMin_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H7ReddMin_IresColumn), Me.dt740_054.H7ReddMin_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H7_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H7_IresColumn), Me.dt740_054.H7_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H7_IresColumn), value, Me.dt740_054.H7_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H7_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H7_IresColumn), Me.dt740_054.H7_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H8Ord_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H8Ord_IresColumn), Me.dt740_054.H8Ord_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H8Ord_IresColumn), value, Me.dt740_054.H8Ord_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H8Ord_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H8Ord_IresColumn), Me.dt740_054.H8Ord_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9Ord_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9Ord_IresColumn), Me.dt740_054.H9Ord_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H9Ord_IresColumn), value, Me.dt740_054.H9Ord_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9Ord_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9Ord_IresColumn), Me.dt740_054.H9Ord_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9SemplPiena_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9SemplPiena_IresColumn), Me.dt740_054.H9SemplPiena_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H9SemplPiena_IresColumn), value, Me.dt740_054.H9SemplPiena_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9SemplPiena_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9SemplPiena_IresColumn), Me.dt740_054.H9SemplPiena_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H9_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9_IresColumn), Me.dt740_054.H9_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H9_IresColumn), value, Me.dt740_054.H9_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H9_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H9_IresColumn), Me.dt740_054.H9_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H10_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H10_IresColumn), Me.dt740_054.H10_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H10_IresColumn), value, Me.dt740_054.H10_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H10_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H10_IresColumn), Me.dt740_054.H10_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H11_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H11_IresColumn), Me.dt740_054.H11_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H11_IresColumn), value, Me.dt740_054.H11_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H11_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H11_IresColumn), Me.dt740_054.H11_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12c1_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H12c1_IresColumn), Me.dt740_054.H12c1_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H12c1_IresColumn), value, Me.dt740_054.H12c1_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12c1_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H12c1_IresColumn), Me.dt740_054.H12c1_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H12c2_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H12c2_IresColumn), Me.dt740_054.H12c2_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H12c2_IresColumn), value, Me.dt740_054.H12c2_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H12c2_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H12c2_IresColumn), Me.dt740_054.H12c2_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H14_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H14_IresColumn), Me.dt740_054.H14_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H14_IresColumn), value, Me.dt740_054.H14_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H14_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H14_IresColumn), Me.dt740_054.H14_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H15_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H15_IresColumn), Me.dt740_054.H15_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H15_IresColumn), value, Me.dt740_054.H15_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H15_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H15_IresColumn), Me.dt740_054.H15_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H16_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H16_IresColumn), Me.dt740_054.H16_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H16_IresColumn), value, Me.dt740_054.H16_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H16_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H16_IresColumn), Me.dt740_054.H16_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H17_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H17_IresColumn), Me.dt740_054.H17_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H17_IresColumn), value, Me.dt740_054.H17_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H17_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H17_IresColumn), Me.dt740_054.H17_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H18Imp_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H18Imp_IresColumn), Me.dt740_054.H18Imp_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H18Imp_IresColumn), value, Me.dt740_054.H18Imp_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18Imp_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H18Imp_IresColumn), Me.dt740_054.H18Imp_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property H18_Ires() As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H18_IresColumn), Me.dt740_054.H18_IresColumn.ColumnName, False)
            End Get
            Set(ByVal value As Int64)
                Me.SetField(Of Int64)(Me.Item(Me.dt740_054.H18_IresColumn), value, Me.dt740_054.H18_IresColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property H18_Ires(ByVal bolNegative As Boolean) As Int64
            Get
                Return GetFieldlong(Me.Item(Me.dt740_054.H18_IresColumn), Me.dt740_054.H18_IresColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property PartArt11_Ires() As String
            Get
                Return GetFieldString(Me.Item(Me.dt740_054.PartArt11_IresColumn), Me.dt740_054.PartArt11_IresColumn.ColumnName)
            End Get
            Set(ByVal value As String)
                Me.SetField(Of String)(Me.Item(Me.dt740_054.PartArt11_IresColumn), value, Me.dt740_054.PartArt11_IresColumn.ColumnName)
            End Set
        End Property

    End Class

End Class
