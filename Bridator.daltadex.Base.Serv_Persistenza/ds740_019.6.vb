Option Strict Off
Option Explicit On

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_019
    Inherits DataSetBase

    Partial Public Class _740_019Row
        Inherits DataRowBase

#Region "Metodi e Proprietà Public"

        ''' <summary>
        ''' Each amount comes as a pair: this read-write property and a read-only overload of the
        ''' same name taking bolNegative. The plain getter is that overload with bolNegative fixed
        ''' at False, so I_DirCamUniLoc and I_DirCamUniLoc(False) return the same result. Writing
        ''' takes no sign flag, and the value is stored as passed.
        ''' </summary>
        Public Property I_DirCamUniLoc() As Decimal
            Get
                ' Me(column) reads the cell through the DataRow indexer. On a row whose state is
                ' Deleted, that indexer throws DeletedRowInaccessibleException before GetFieldDec
                ' runs.
                Return GetFieldDec(Me(dt740_019.I_DirCamUniLocColumn), dt740_019.I_DirCamUniLocColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The setter reads the current cell value as well. So it also throws on a Deleted
                ' row, before anything is written.
                SetField(Me(dt740_019.I_DirCamUniLocColumn), Value, dt740_019.I_DirCamUniLocColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload is read-only because the flag only shapes the returned value. Assigning
        ''' through it does not compile; writes go through the parameterless property.
        ''' </summary>
        Public ReadOnly Property I_DirCamUniLoc(bolNegative As Boolean) As Decimal
            Get
                ' The caller's flag is passed through unchanged. Every other amount in this class
                ' repeats this pair with its own column, so a change to the pattern here belongs
                ' in all of them.
                Return GetFieldDec(Me(dt740_019.I_DirCamUniLocColumn), dt740_019.I_DirCamUniLocColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_DirCamTot has a column of its own, separate from I_DirCamUniLoc. Writing
        ''' I_DirCamUniLoc leaves this cell as it was, so a caller who changes a part from 20 to 30
        ''' must also write the new total here.
        ''' </summary>
        Public Property I_DirCamTot() As Decimal
            Get
                ' The column object is looked up twice, once to read the cell and once for its
                ' name. Both lookups must name I_DirCamTotColumn, or GetFieldDec would receive one
                ' column's value labelled with another column's name.
                Return GetFieldDec(Me(dt740_019.I_DirCamTotColumn), dt740_019.I_DirCamTotColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' SetField receives the existing cell first, then the new amount, then the column
                ' name. The current content is therefore in hand at the moment the new value is
                ' passed.
                SetField(Me(dt740_019.I_DirCamTotColumn), Value, dt740_019.I_DirCamTotColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Visual Basic chooses between the two I_DirCamTot properties by their arguments. A bare
        ''' I_DirCamTot reaches the read-write property, and I_DirCamTot(True) reaches this one.
        ''' </summary>
        Public ReadOnly Property I_DirCamTot(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_DirCamTotColumn), dt740_019.I_DirCamTotColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IvaISAE, I_IvaISAF and I_IvaISAG are three columns, each read and written on its own.
        ''' None of their setters touches I_IvaISA.
        ''' </summary>
        Public Property I_IvaISAE() As Decimal
            Get
                ' The row indexer returns Object, and this file compiles with Option Strict Off.
                ' Any narrowing conversion needed to hand that Object to GetFieldDec is therefore
                ' not checked at compile time.
                Return GetFieldDec(Me(dt740_019.I_IvaISAEColumn), dt740_019.I_IvaISAEColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Value is a non-nullable Decimal, so assigning Nothing from Visual Basic arrives
                ' here as 0, and 0 is what is passed on.
                SetField(Me(dt740_019.I_IvaISAEColumn), Value, dt740_019.I_IvaISAEColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' Calling I_IvaISAE(True) and then I_IvaISAE(False) reads the same cell twice. The two
        ''' calls differ only in the flag handed to GetFieldDec.
        ''' </summary>
        Public ReadOnly Property I_IvaISAE(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAEColumn), dt740_019.I_IvaISAEColumn.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IvaISAF() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAFColumn), dt740_019.I_IvaISAFColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Each setter passes only its own column. Setting I_IvaISAF to 50 leaves
                ' I_IvaISAE, I_IvaISAG and I_IvaISA holding whatever they held before.
                SetField(Me(dt740_019.I_IvaISAFColumn), Value, dt740_019.I_IvaISAFColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaISAF(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAFColumn), dt740_019.I_IvaISAFColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' A new part added beside I_IvaISAE, I_IvaISAF and I_IvaISAG needs its own property pair
        ''' and gets no share in I_IvaISA without code that writes it.
        ''' </summary>
        Public Property I_IvaISAG() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAGColumn), dt740_019.I_IvaISAGColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IvaISAGColumn), Value, dt740_019.I_IvaISAGColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaISAG(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAGColumn), dt740_019.I_IvaISAGColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IvaISA maps to its own column beside I_IvaISAE, I_IvaISAF and I_IvaISAG. Nothing here
        ''' derives it from them, so keeping them consistent is left to whoever sets them.
        ''' </summary>
        Public Property I_IvaISA() As Decimal
            Get
                ' The getter reads only I_IvaISAColumn. With parts of 100, 50 and 25, and nothing
                ' ever written here, it still returns whatever the I_IvaISA cell holds, not 175.
                Return GetFieldDec(Me(dt740_019.I_IvaISAColumn), dt740_019.I_IvaISAColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing I_IvaISA does not spread the amount across the three parts. They keep
                ' their old values.
                SetField(Me(dt740_019.I_IvaISAColumn), Value, dt740_019.I_IvaISAColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IvaISA(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IvaISAColumn), dt740_019.I_IvaISAColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_SostQ49_Sal and I_SostQ49_IAcc are two independent columns, and neither getter reads
        ''' the other's cell.
        ''' </summary>
        Public Property I_SostQ49_Sal() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_SostQ49_SalColumn), dt740_019.I_SostQ49_SalColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' The property name and the column member are spelled alike. Renaming a column
                ' means changing all three references in this setter and in both getters for that
                ' amount.
                SetField(Me(dt740_019.I_SostQ49_SalColumn), Value, dt740_019.I_SostQ49_SalColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostQ49_Sal(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_SostQ49_SalColumn), dt740_019.I_SostQ49_SalColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The _IAcc suffix matches I_SostQ49_Sal's prefix only by name. The two cells share no
        ''' value.
        ''' </summary>
        Public Property I_SostQ49_IAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_SostQ49_IAccColumn), dt740_019.I_SostQ49_IAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_SostQ49_IAccColumn), Value, dt740_019.I_SostQ49_IAccColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_SostQ49_IAcc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_SostQ49_IAccColumn), dt740_019.I_SostQ49_IAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IAccContrMin and I_IIAccContrMin further down are different columns whose names differ
        ''' by one letter. Writing one leaves the other unchanged, so check which one a caller
        ''' means.
        ''' </summary>
        Public Property I_IAccContrMin() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IAccContrMinColumn), dt740_019.I_IAccContrMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IAccContrMinColumn), Value, dt740_019.I_IAccContrMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IAccContrMin(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IAccContrMinColumn), dt740_019.I_IAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The balance total is a stored column like the others, not computed from the amounts
        ''' above. Changing an input does not update it.
        ''' </summary>
        Public Property I_TotSaldo() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_TotSaldoColumn), dt740_019.I_TotSaldoColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' A total written here does not feed back into the amounts. Writing 500 to
                ' I_TotSaldo leaves every other column as it was.
                SetField(Me(dt740_019.I_TotSaldoColumn), Value, dt740_019.I_TotSaldoColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_TotSaldo(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_TotSaldoColumn), dt740_019.I_TotSaldoColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Acc2Irpef, I_Acc2RatIvs, I_Acc2RatIvsC and I_Acc2RatCon repeat the pair pattern, and
        ''' each is bound only to the column of its own name.
        ''' </summary>
        Public Property I_Acc2Irpef() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2IrpefColumn), dt740_019.I_Acc2IrpefColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_Acc2IrpefColumn), Value, dt740_019.I_Acc2IrpefColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc2Irpef(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2IrpefColumn), dt740_019.I_Acc2IrpefColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' Reads of I_Acc2RatIvs never include I_Acc2RatIvsC, even though one name starts with the
        ''' other.
        ''' </summary>
        Public Property I_Acc2RatIvs() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatIvsColumn), dt740_019.I_Acc2RatIvsColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_Acc2RatIvsColumn), Value, dt740_019.I_Acc2RatIvsColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc2RatIvs(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatIvsColumn), dt740_019.I_Acc2RatIvsColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Acc2RatIvsC uses I_Acc2RatIvsCColumn, a column distinct from I_Acc2RatIvsColumn.
        ''' Copying the I_Acc2RatIvs pair without adding the C to every reference would bind both
        ''' properties to one cell.
        ''' </summary>
        Public Property I_Acc2RatIvsC() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatIvsCColumn), dt740_019.I_Acc2RatIvsCColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_Acc2RatIvsCColumn), Value, dt740_019.I_Acc2RatIvsCColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc2RatIvsC(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatIvsCColumn), dt740_019.I_Acc2RatIvsCColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_Acc2RatCon is the last of the I_Acc2 group. Nothing in this class combines the four
        ''' into a total.
        ''' </summary>
        Public Property I_Acc2RatCon() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatConColumn), dt740_019.I_Acc2RatConColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_Acc2RatConColumn), Value, dt740_019.I_Acc2RatConColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_Acc2RatCon(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_Acc2RatConColumn), dt740_019.I_Acc2RatConColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' From here down to I_IIAccDaVers, each I_IIAcc amount is read and written on its own
        ''' column. I_TotIIAcc below does not change when any of them does.
        ''' </summary>
        Public Property I_IIAccRM_VIII() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRM_VIIIColumn), dt740_019.I_IIAccRM_VIIIColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccRM_VIIIColumn), Value, dt740_019.I_IIAccRM_VIIIColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccRM_VIII(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRM_VIIIColumn), dt740_019.I_IIAccRM_VIIIColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IIAccRW6 and I_IIAccRW7 are neighbouring but separate columns, so writing one leaves
        ''' the other unchanged.
        ''' </summary>
        Public Property I_IIAccRW6() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRW6Column), dt740_019.I_IIAccRW6Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccRW6Column), Value, dt740_019.I_IIAccRW6Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccRW6(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRW6Column), dt740_019.I_IIAccRW6Column.ColumnName, bolNegative)
            End Get
        End Property

        Public Property I_IIAccRW7() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRW7Column), dt740_019.I_IIAccRW7Column.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccRW7Column), Value, dt740_019.I_IIAccRW7Column.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccRW7(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccRW7Column), dt740_019.I_IIAccRW7Column.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IIAccTassaEtica follows the same pattern. Its getter passes False, and its overload
        ''' passes the caller's flag.
        ''' </summary>
        Public Property I_IIAccTassaEtica() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccTassaEticaColumn), dt740_019.I_IIAccTassaEticaColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccTassaEticaColumn), Value, dt740_019.I_IIAccTassaEticaColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccTassaEtica(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccTassaEticaColumn), dt740_019.I_IIAccTassaEticaColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This is the second ContrMin column, distinct from I_IAccContrMin above, and it is read
        ''' and written on its own.
        ''' </summary>
        Public Property I_IIAccContrMin() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccContrMinColumn), dt740_019.I_IIAccContrMinColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccContrMinColumn), Value, dt740_019.I_IIAccContrMinColumn.ColumnName)
            End Set
        End Property

        Public ReadOnly Property I_IIAccContrMin(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccContrMinColumn), dt740_019.I_IIAccContrMinColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' I_IIAccDaVers is stored like the other amounts. No code in this class fills it from the
        ''' I_IIAcc amounts or from I_TotIIAcc.
        ''' </summary>
        Public Property I_IIAccDaVers() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccDaVersColumn), dt740_019.I_IIAccDaVersColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                SetField(Me(dt740_019.I_IIAccDaVersColumn), Value, dt740_019.I_IIAccDaVersColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' The overload reads the same I_IIAccDaVers cell as the plain getter; only the flag passed
        ''' to GetFieldDec differs.
        ''' </summary>
        Public ReadOnly Property I_IIAccDaVers(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_IIAccDaVersColumn), dt740_019.I_IIAccDaVersColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' The second-installment total is stored, not summed from the I_IIAcc amounts. It only
        ''' changes when set explicitly.
        ''' </summary>
        Public Property I_TotIIAcc() As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_TotIIAccColumn), dt740_019.I_TotIIAccColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Setting I_TotIIAcc to 300 does not check it against the I_IIAcc amounts. If they
                ' add up to 280, the row simply holds both figures.
                SetField(Me(dt740_019.I_TotIIAccColumn), Value, dt740_019.I_TotIIAccColumn.ColumnName)
            End Set
        End Property

        ''' <summary>
        ''' This overload reads the same total cell as the plain getter above, with the caller's
        ''' flag in place of False.
        ''' </summary>
        Public ReadOnly Property I_TotIIAcc(bolNegative As Boolean) As Decimal
            Get
                Return GetFieldDec(Me(dt740_019.I_TotIIAccColumn), dt740_019.I_TotIIAccColumn.ColumnName, bolNegative)
            End Get
        End Property

        ''' <summary>
        ''' This amount has only the plain read-write property, with no bolNegative overload. Reads
        ''' through it always pass False to GetFieldDec.
        ''' </summary>
        Public Property I_DirCamVersSede() As Decimal
            Get
                ' Code that reads every amount through its bolNegative overload has to treat this
                ' one apart, because I_DirCamVersSede(True) has no overload to reach.
                Return GetFieldDec(Me(dt740_019.I_DirCamVersSedeColumn), dt740_019.I_DirCamVersSedeColumn.ColumnName, False)
            End Get
            Set(ByVal Value As Decimal)
                ' Writing follows the same order as the other amounts: the current cell, the new
                ' value and the column name go to SetField, and no other column is touched.
                SetField(Me(dt740_019.I_DirCamVersSedeColumn), Value, dt740_019.I_DirCamVersSedeColumn.ColumnName)
            End Set
        End Property

#End Region

    End Class

End Class
