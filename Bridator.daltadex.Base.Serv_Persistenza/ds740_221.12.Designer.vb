Imports Bridator.Framework.Base.Serv_DefBase


Partial Public Class ds740_221
  Inherits DataSetBase

  Partial Public Class _740_221Row
    Inherits DataRowBase

    Public Overloads ReadOnly Property LA20_SpeseRimb(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA20_SpeseRimbColumn), Me.dt740_221.LA20_SpeseRimbColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Overloads Property LA21_RitenRimb As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA21_RitenRimbColumn), Me.dt740_221.LA21_RitenRimbColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA21_RitenRimbColumn), Value, Me.dt740_221.LA21_RitenRimbColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property LA21_RitenRimb(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA21_RitenRimbColumn), Me.dt740_221.LA21_RitenRimbColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Overloads Property LA22_SomRestNetRit As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA22_SomRestNetRitColumn), Me.dt740_221.LA22_SomRestNetRitColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA22_SomRestNetRitColumn), Value, Me.dt740_221.LA22_SomRestNetRitColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property LA22_SomRestNetRit(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA22_SomRestNetRitColumn), Me.dt740_221.LA22_SomRestNetRitColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Overloads Property LA41_SomPDataFall As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA41_SomPDataFallColumn), Me.dt740_221.LA41_SomPDataFallColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA41_SomPDataFallColumn), Value, Me.dt740_221.LA41_SomPDataFallColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property LA41_SomPDataFall(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA41_SomPDataFallColumn), Me.dt740_221.LA41_SomPDataFallColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Overloads Property LA42_SomCurFall As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA42_SomCurFallColumn), Me.dt740_221.LA42_SomCurFallColumn.ColumnName, False)
      End Get
      Set(ByVal Value As Decimal)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA42_SomCurFallColumn), Value, Me.dt740_221.LA42_SomCurFallColumn.ColumnName)
      End Set
    End Property
    Public Overloads ReadOnly Property LA42_SomCurFall(ByVal bolNegative As Boolean) As Decimal
      Get
        Return MyBase.GetFieldDec(MyBase.Item(Me.dt740_221.LA42_SomCurFallColumn), Me.dt740_221.LA42_SomCurFallColumn.ColumnName, bolNegative)
      End Get
    End Property
    Public Overloads Property LA71_CodFis As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.LA71_CodFisColumn), Me.dt740_221.LA71_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA71_CodFisColumn), Value, Me.dt740_221.LA71_CodFisColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property LA72_CodFis As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.LA72_CodFisColumn), Me.dt740_221.LA72_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA72_CodFisColumn), Value, Me.dt740_221.LA72_CodFisColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property LA73_CodFis As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.LA73_CodFisColumn), Me.dt740_221.LA73_CodFisColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.LA73_CodFisColumn), Value, Me.dt740_221.LA73_CodFisColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property CalcTipoOp As Int16
      Get
        Return MyBase.GetFieldShort(MyBase.Item(Me.dt740_221.CalcTipoOpColumn), Me.dt740_221.CalcTipoOpColumn.ColumnName)
      End Get
      Set(ByVal Value As Int16)
        MyBase.SetField(MyBase.Item(Me.dt740_221.CalcTipoOpColumn), Value, Me.dt740_221.CalcTipoOpColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_TipoOp As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_TipoOpColumn), Me.dt740_221.T_TipoOpColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_TipoOpColumn), Value, Me.dt740_221.T_TipoOpColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CULavDipGiaScaTel As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CULavDipGiaScaTelColumn), Me.dt740_221.T_CULavDipGiaScaTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CULavDipGiaScaTelColumn), Value, Me.dt740_221.T_CULavDipGiaScaTelColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CULavAutGiaScaTel As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CULavAutGiaScaTelColumn), Me.dt740_221.T_CULavAutGiaScaTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CULavAutGiaScaTelColumn), Value, Me.dt740_221.T_CULavAutGiaScaTelColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CULocBreGiaScaTel As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CULocBreGiaScaTelColumn), Me.dt740_221.T_CULocBreGiaScaTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CULocBreGiaScaTelColumn), Value, Me.dt740_221.T_CULocBreGiaScaTelColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUGiaScaTel As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUGiaScaTelColumn), Me.dt740_221.T_CUGiaScaTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUGiaScaTelColumn), Value, Me.dt740_221.T_CUGiaScaTelColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLD1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLD1Column), Me.dt740_221.T_CUNumProtTelLD1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLD1Column), Value, Me.dt740_221.T_CUNumProtTelLD1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLD2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLD2Column), Me.dt740_221.T_CUNumProtTelLD2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLD2Column), Value, Me.dt740_221.T_CUNumProtTelLD2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLA1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLA1Column), Me.dt740_221.T_CUNumProtTelLA1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLA1Column), Value, Me.dt740_221.T_CUNumProtTelLA1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLA2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLA2Column), Me.dt740_221.T_CUNumProtTelLA2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLA2Column), Value, Me.dt740_221.T_CUNumProtTelLA2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLB1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLB1Column), Me.dt740_221.T_CUNumProtTelLB1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLB1Column), Value, Me.dt740_221.T_CUNumProtTelLB1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTelLB2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelLB2Column), Me.dt740_221.T_CUNumProtTelLB2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelLB2Column), Value, Me.dt740_221.T_CUNumProtTelLB2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CUNumProtTel As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CUNumProtTelColumn), Me.dt740_221.T_CUNumProtTelColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CUNumProtTelColumn), Value, Me.dt740_221.T_CUNumProtTelColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLavDip1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLavDip1Column), Me.dt740_221.T_NumProtTelLavDip1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLavDip1Column), Value, Me.dt740_221.T_NumProtTelLavDip1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLavDip2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLavDip2Column), Me.dt740_221.T_NumProtTelLavDip2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLavDip2Column), Value, Me.dt740_221.T_NumProtTelLavDip2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CertNoAdELavDip As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CertNoAdELavDipColumn), Me.dt740_221.T_CertNoAdELavDipColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CertNoAdELavDipColumn), Value, Me.dt740_221.T_CertNoAdELavDipColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CertScarLavDip As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CertScarLavDipColumn), Me.dt740_221.T_CertScarLavDipColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CertScarLavDipColumn), Value, Me.dt740_221.T_CertScarLavDipColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLavAut1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLavAut1Column), Me.dt740_221.T_NumProtTelLavAut1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLavAut1Column), Value, Me.dt740_221.T_NumProtTelLavAut1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLavAut2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLavAut2Column), Me.dt740_221.T_NumProtTelLavAut2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLavAut2Column), Value, Me.dt740_221.T_NumProtTelLavAut2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CertNoAdELavAut As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CertNoAdELavAutColumn), Me.dt740_221.T_CertNoAdELavAutColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CertNoAdELavAutColumn), Value, Me.dt740_221.T_CertNoAdELavAutColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CertScarLavAut As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CertScarLavAutColumn), Me.dt740_221.T_CertScarLavAutColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CertScarLavAutColumn), Value, Me.dt740_221.T_CertScarLavAutColumn.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLocBre1 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLocBre1Column), Me.dt740_221.T_NumProtTelLocBre1Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLocBre1Column), Value, Me.dt740_221.T_NumProtTelLocBre1Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_NumProtTelLocBre2 As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_NumProtTelLocBre2Column), Me.dt740_221.T_NumProtTelLocBre2Column.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_NumProtTelLocBre2Column), Value, Me.dt740_221.T_NumProtTelLocBre2Column.ColumnName)
      End Set
    End Property
    Public Overloads Property T_CertNoAdELocBre As String
      Get
        Return MyBase.GetFieldString(MyBase.Item(Me.dt740_221.T_CertNoAdELocBreColumn), Me.dt740_221.T_CertNoAdELocBreColumn.ColumnName)
      End Get
      Set(ByVal Value As String)
        MyBase.SetField(MyBase.Item(Me.dt740_221.T_CertNoAdELocBreColumn), Value, Me.dt740_221.T_CertNoAdELocBreColumn.ColumnName)
      End Set
    End Property
  End Class
End Class
