' Extends the partial dataset ds740_111 with a typed row class whose properties each read and
' write one column of the 740_111 table through helpers inherited from DataRowBase. Every getter
' takes the raw cell from MyBase.Item, indexed by a column object exposed on dt740_111, and passes
' it to a reader for its type (GetFieldlong, GetFieldString, GetFieldDec or GetFieldShort). Every
' setter passes the current cell, the new value and the column name to the generic SetField. Most
' Long and Decimal columns also get a read-only overload that takes bolNegative and forwards it,
' with the column name, to the reader. Only the N5_Sesso setter adds logic of its own, and the
' properties shown keep no state apart from the row's cells, so they can be used in any order.
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_111
   Inherits DataSetBase


   Partial Public Class _740_111Row
      Inherits DataRowBase

      ''' <summary>
      ''' Visual Basic picks between this read-write property and the read-only overload below only
      ''' by whether an argument is supplied: row.N4_ImpContrEst reads and writes, while
      ''' row.N4_ImpContrEst(True) can only be read.
      ''' </summary>
      Public Property N4_ImpContrEst() As Long

         Get
            ' The row indexer returns the stored cell as an untyped object, so turning it into a
            ' Long is left entirely to GetFieldlong.
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N4_ImpContrEstColumn))
         End Get

         Set(ByVal value As Long)
            ' The column name is passed as its own argument because the first argument is the
            ' cell's current value, not the column.
            SetField(Of Long)(MyBase.Item(Me.dt740_111.N4_ImpContrEstColumn), value, Me.dt740_111.N4_ImpContrEstColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' The overload differs from the plain getter only in calling the three-argument
      ''' GetFieldlong, which also receives the column name and the caller's bolNegative flag.
      ''' </summary>
      Public ReadOnly Property N4_ImpContrEst(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N4_ImpContrEstColumn), Me.dt740_111.N4_ImpContrEstColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' String columns follow the same read and write pattern through GetFieldString and
      ''' SetField(Of String). This class does no trimming, length check or format check, so a value
      ''' such as "abc" reaches SetField unchanged.
      ''' </summary>
      Public Property N5_CodAna() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CodAnaColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CodAnaColumn), value, Me.dt740_111.N5_CodAnaColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This column and N5_OraVarAna are separate String cells, and no parsing happens here. Each
      ''' setter writes only its own column, so changing one leaves the other as it was.
      ''' </summary>
      Public Property N5_DatVarAna() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_DatVarAnaColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_DatVarAnaColumn), value, Me.dt740_111.N5_DatVarAnaColumn.ColumnName)
         End Set
      End Property

      Public Property N5_OraVarAna() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_OraVarAnaColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_OraVarAnaColumn), value, Me.dt740_111.N5_OraVarAnaColumn.ColumnName)
         End Set
      End Property

      Public Property N5_DatVarCar() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_DatVarCarColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_DatVarCarColumn), value, Me.dt740_111.N5_DatVarCarColumn.ColumnName)
         End Set
      End Property

      Public Property N5_OraVarCar() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_OraVarCarColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_OraVarCarColumn), value, Me.dt740_111.N5_OraVarCarColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Like the other text fields, this value is stored exactly as given. Any check on its
      ''' content has to happen before the setter is called.
      ''' </summary>
      Public Property N5_CodFis() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CodFisColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CodFisColumn), value, Me.dt740_111.N5_CodFisColumn.ColumnName)
         End Set
      End Property

      Public Property N5_Cognome() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CognomeColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CognomeColumn), value, Me.dt740_111.N5_CognomeColumn.ColumnName)
         End Set
      End Property

      Public Property N5_Nome() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_NomeColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_NomeColumn), value, Me.dt740_111.N5_NomeColumn.ColumnName)
         End Set
      End Property

      Public Property N5_Telefono() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_TelefonoColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_TelefonoColumn), value, Me.dt740_111.N5_TelefonoColumn.ColumnName)
         End Set
      End Property

      Public Property N5_CodComN() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CodComNColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CodComNColumn), value, Me.dt740_111.N5_CodComNColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ComNas() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ComNasColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ComNasColumn), value, Me.dt740_111.N5_ComNasColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ProNas() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ProNasColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ProNasColumn), value, Me.dt740_111.N5_ProNasColumn.ColumnName)
         End Set
      End Property

      Public Property N5_DatNas() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_DatNasColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_DatNasColumn), value, Me.dt740_111.N5_DatNasColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This is the only property in the class whose setter checks its input before storing it.
      ''' </summary>
      Public Property N5_Sesso() As String

         Get
            Return GetFieldString(MyBase.Item(dt740_111.N5_SessoColumn))
         End Get

         Set(ByVal value As String)
            ' Splitting " |M|F" on "|" gives the list {" ", "M", "F"}. An empty value skips the
            ' check because AndAlso stops at the first false test. Nothing also skips it, since
            ' Visual Basic's <> treats Nothing as equal to "". "M" and " " are found in the list
            ' and stored. "X" or a lowercase "m" gives IndexOf -1, because Array.IndexOf compares
            ' strings case-sensitively, and goes to the message box.
            If (value <> "" AndAlso Array.IndexOf(" |M|F".Split("|"c), value) < 0) Then
               ' A rejected value is dropped: the message box reports it, the cell keeps its old
               ' content, and the setter returns normally without raising an exception. A caller
               ' that needs to know whether the write took effect has to read the property back.
               MsgBox(String.Format("Il valore {0} non e' un valore ammesso nel combo associato alla colonna N5_Sesso della tabella 740_111", value))
            Else
               ' This line is reached only for "", Nothing, " ", "M" or "F". Because dt740_111 is
               ' written without Me., it still refers to the same member that the getter uses.
               SetField(Of String)(MyBase.Item(dt740_111.N5_SessoColumn), value, Me.dt740_111.N5_SessoColumn.ColumnName)
            End If
         End Set
      End Property

      ''' <summary>
      ''' This group of columns and the one starting at N5_CodComD are independent cells. Copying
      ''' one group onto the other therefore means setting each property in turn; no setter updates
      ''' a related column.
      ''' </summary>
      Public Property N5_CodComR() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CodComRColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CodComRColumn), value, Me.dt740_111.N5_CodComRColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ComRes() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ComResColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ComResColumn), value, Me.dt740_111.N5_ComResColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ProRes() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ProResColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ProResColumn), value, Me.dt740_111.N5_ProResColumn.ColumnName)
         End Set
      End Property

      Public Property N5_IndRes() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_IndResColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_IndResColumn), value, Me.dt740_111.N5_IndResColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This value is kept as a String, so leading zeros and any other characters are stored
      ''' exactly as given.
      ''' </summary>
      Public Property N5_CapRes() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CapResColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CapResColumn), value, Me.dt740_111.N5_CapResColumn.ColumnName)
         End Set
      End Property

      Public Property N5_CodComD() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CodComDColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CodComDColumn), value, Me.dt740_111.N5_CodComDColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ComDom() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ComDomColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ComDomColumn), value, Me.dt740_111.N5_ComDomColumn.ColumnName)
         End Set
      End Property

      Public Property N5_ProDom() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_ProDomColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_ProDomColumn), value, Me.dt740_111.N5_ProDomColumn.ColumnName)
         End Set
      End Property

      Public Property N5_IndDom() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_IndDomColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_IndDomColumn), value, Me.dt740_111.N5_IndDomColumn.ColumnName)
         End Set
      End Property

      Public Property N5_CapDom() As String

         Get
            Return GetFieldString(MyBase.Item(Me.dt740_111.N5_CapDomColumn))
         End Get

         Set(ByVal value As String)
            SetField(Of String)(MyBase.Item(Me.dt740_111.N5_CapDomColumn), value, Me.dt740_111.N5_CapDomColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Decimal columns use GetFieldDec for reading and SetField(Of Decimal) for writing. The
      ''' conversion from the stored cell is left to GetFieldDec, as with the Long reader.
      ''' </summary>
      Public Property N5_Quota() As Decimal

         Get
            Return GetFieldDec(MyBase.Item(Me.dt740_111.N5_QuotaColumn))
         End Get

         Set(ByVal value As Decimal)
            SetField(Of Decimal)(MyBase.Item(Me.dt740_111.N5_QuotaColumn), value, Me.dt740_111.N5_QuotaColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' This overload is read-only and is chosen whenever a bolNegative argument is given, for
      ''' example row.N5_Quota(False). It forwards the column name so that GetFieldDec can use it
      ''' alongside the flag.
      ''' </summary>
      Public ReadOnly Property N5_Quota(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(MyBase.Item(Me.dt740_111.N5_QuotaColumn), Me.dt740_111.N5_QuotaColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N5_QuotaPer() As Decimal

         Get
            Return GetFieldDec(MyBase.Item(Me.dt740_111.N5_QuotaPerColumn))
         End Get

         Set(ByVal value As Decimal)
            SetField(Of Decimal)(MyBase.Item(Me.dt740_111.N5_QuotaPerColumn), value, Me.dt740_111.N5_QuotaPerColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' The same overload pattern applied to N5_QuotaPer. Writing is still done through the
      ''' parameterless property above.
      ''' </summary>
      Public ReadOnly Property N5_QuotaPer(ByVal bolNegative As Boolean) As Decimal
         Get
            Return GetFieldDec(MyBase.Item(Me.dt740_111.N5_QuotaPerColumn), Me.dt740_111.N5_QuotaPerColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N5_GGPer is the only Short column, read through GetFieldShort. It has no bolNegative
      ''' overload, so callers can only use the plain form.
      ''' </summary>
      Public Property N5_GGPer() As Short

         Get
            Return GetFieldShort(MyBase.Item(Me.dt740_111.N5_GGPerColumn))
         End Get

         Set(ByVal value As Short)
            SetField(Of Short)(MyBase.Item(Me.dt740_111.N5_GGPerColumn), value, Me.dt740_111.N5_GGPerColumn.ColumnName)
         End Set
      End Property

      ''' <summary>
      ''' Like N4_ImpContrEst, this Long column has both a read-write form and a read-only overload
      ''' with bolNegative.
      ''' </summary>
      Public Property N5_QuoImp() As Long

         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_QuoImpColumn))
         End Get

         Set(ByVal value As Long)
            SetField(Of Long)(MyBase.Item(Me.dt740_111.N5_QuoImpColumn), value, Me.dt740_111.N5_QuoImpColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N5_QuoImp(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_QuoImpColumn), Me.dt740_111.N5_QuoImpColumn.ColumnName, bolNegative)
         End Get
      End Property

      Public Property N5_ReddEseZFU() As Long

         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_ReddEseZFUColumn))
         End Get

         Set(ByVal value As Long)
            ' Writing dt740_111 without Me. here changes nothing. The setter targets the same
            ' column as the getter above and the overload below.
            SetField(Of Long)(MyBase.Item(dt740_111.N5_ReddEseZFUColumn), value, Me.dt740_111.N5_ReddEseZFUColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N5_ReddEseZFU(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_ReddEseZFUColumn), Me.dt740_111.N5_ReddEseZFUColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' This column follows the same Long pattern: GetFieldlong to read, SetField(Of Long) to
      ''' write, plus the read-only overload with bolNegative.
      ''' </summary>
      Public Property N5_QuoRit() As Long

         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_QuoRitColumn))
         End Get

         Set(ByVal value As Long)
            SetField(Of Long)(MyBase.Item(Me.dt740_111.N5_QuoRitColumn), value, Me.dt740_111.N5_QuoRitColumn.ColumnName)
         End Set
      End Property

      Public ReadOnly Property N5_QuoRit(ByVal bolNegative As Boolean) As Long
         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_QuoRitColumn), Me.dt740_111.N5_QuoRitColumn.ColumnName, bolNegative)
         End Get
      End Property

      ''' <summary>
      ''' N5_QuoCre is the only Long column in this class without a bolNegative overload. Any call
      ''' that passes an argument to it will not compile.
      ''' </summary>
      Public Property N5_QuoCre() As Long

         Get
            Return GetFieldlong(MyBase.Item(Me.dt740_111.N5_QuoCreColumn))
         End Get

         Set(ByVal value As Long)
            SetField(Of Long)(MyBase.Item(Me.dt740_111.N5_QuoCreColumn), value, Me.dt740_111.N5_QuoCreColumn.ColumnName)
         End Set
      End Property

   End Class

End Class
