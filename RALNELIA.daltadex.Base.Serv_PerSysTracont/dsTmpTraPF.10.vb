' Exposes each cell of one typed data row as a strongly typed property, so callers read and write
' Decimal, Boolean and String values instead of raw Object cells. Every getter fetches the cell
' through the row indexer, using a column object taken from dtX803RG, and converts it with CType.
' When that conversion throws InvalidCastException, which is what a DBNull cell does, the getter
' returns the type's default (0, False or "") instead. Every setter does the reverse: it writes
' the default as DBNull and stores any other value, except that the one String property keeps only
' the first character. Zero, False and empty text therefore round-trip as null, so these
' properties cannot tell a stored default from a cell that was never filled.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class dsTmpTraPF
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class X803RGRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Every Decimal property in this class has this exact shape, so a change to the
        ''' zero-as-null convention made here has to be repeated in each of them to keep the row
        ''' consistent.
        ''' </summary>
        Public Property X803_ErogLibLettB() As Decimal
            Get
                ' Only the conversion is guarded, and only against InvalidCastException; an
                ' exception of any other type, from the indexer or from the cast, is not caught
                ' and reaches the caller.
                Try 
                    ' The indexer returns the cell as Object and CType unboxes it to Decimal; a
                    ' DBNull cell cannot be unboxed and throws InvalidCastException, which sends
                    ' control to the Catch.
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettBColumn),Decimal)
                Catch e As System.InvalidCastException
                    ' Example: a cell holding DBNull reads as 0 here, the same result a stored 0
                    ' gives.
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                ' The test is numeric, so scale does not matter: 0, 0.0 and 0.00 are all equal to
                ' zero and all take the DBNull branch.
                If (value = CType(0,Decimal)) Then
                    ' The write still goes through the DataRow indexer, so the column's own rules
                    ' apply; a column with AllowDBNull set to False would reject this assignment
                    ' with an exception instead of storing zero.
                    Me(Me.dtX803RG.X803_ErogLibLettBColumn) = System.Convert.DBNull
                Else
                    ' Non-zero values, negatives included, are stored as given: assigning 125.50
                    ' stores 125.50, and assigning -3 stores -3.
                    Me(Me.dtX803RG.X803_ErogLibLettBColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same convention on its own column: assigning 0 clears the cell to DBNull, and reading a
        ''' DBNull cell gives 0.
        ''' </summary>
        Public Property X803_ErogLibLettD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettDColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettDColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettDColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: after assigning 40 the getter returns 40; after assigning 0 the cell holds
        ''' DBNull and the getter returns 0 again, so the only thing lost is the difference between
        ''' zero and null.
        ''' </summary>
        Public Property X803_ErogLibLettG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettGColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettGColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettGColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Code that must know whether this cell was ever filled has to test the cell for DBNull
        ''' directly, because this getter reports 0 in both cases.
        ''' </summary>
        Public Property X803_ErogLibLettH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettHColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettHColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettHColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Uses X803_ErogLibLettOColumn; X803_ErogLibLettO_ter below has a separate column, so the
        ''' two properties never share a value.
        ''' </summary>
        Public Property X803_ErogLibLettO() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettOColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettOColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettOColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of X803_ErogLibLettO: setting either one to 0 clears only its own cell.
        ''' </summary>
        Public Property X803_ErogLibLettO_ter() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettO_terColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettO_terColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettO_terColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning 0.001 is non-zero and is stored unchanged; only an exact numeric zero
        ''' becomes DBNull.
        ''' </summary>
        Public Property X803_ErogLibLettDed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_ErogLibLettDedColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_ErogLibLettDedColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_ErogLibLettDedColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The filler properties are typed Decimal like the amounts around them and follow the same
        ''' zero-as-null rules.
        ''' </summary>
        Public Property X803_Filler05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler05Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_Filler05Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler05Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal rules as X803_Filler05, on a separate column.
        ''' </summary>
        Public Property X803_Filler06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler06Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_Filler06Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler06Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: assigning 1500 and reading gives 1500; assigning 0 and reading gives 0, but the
        ''' cell is left as DBNull.
        ''' </summary>
        Public Property X803_EsIniOpere() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsIniOpereColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_EsIniOpereColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsIniOpereColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Reading never fails on an empty cell, so code that adds several of these getters
        ''' together gets a number even when some cells were never set: 100, an unset cell and 25
        ''' sum to 125.
        ''' </summary>
        Public Property X803_EsistenzeIniAggi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsistenzeIniAggiColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_EsistenzeIniAggiColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsistenzeIniAggiColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores whatever it is given and does no arithmetic, so this value is not
        ''' derived here from any other property of the row.
        ''' </summary>
        Public Property X803_EsIniMerci_Tot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_EsIniMerci_TotColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_EsIniMerci_TotColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsIniMerci_TotColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Typed Decimal like X803_Filler05 and X803_Filler06, with the same conversion and null
        ''' rules.
        ''' </summary>
        Public Property X803_Filler07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_Filler07Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_Filler07Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_Filler07Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The setter neither rounds nor range-checks; any limit on precision or size would come
        ''' from the DataColumn itself.
        ''' </summary>
        Public Property X803_BeniLocFin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_BeniLocFinColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_BeniLocFinColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_BeniLocFinColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules; a caller that writes 0 here to mean "explicitly zero" will find the cell
        ''' null afterwards.
        ''' </summary>
        Public Property X803_AltriBeniStrum() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltriBeniStrumColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_AltriBeniStrumColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltriBeniStrumColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' For this Boolean column only True is ever stored: assigning False writes DBNull, so the
        ''' cell is either True or null, and both read back as False.
        ''' </summary>
        Public Property X803_EsenteIva() As Boolean
            Get
                Try 
                    ' A boxed Boolean unboxes directly, while DBNull throws InvalidCastException
                    ' and lands in the Catch, which yields False.
                    Return CType(Me(Me.dtX803RG.X803_EsenteIvaColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                ' Comparing value with False is the same as testing Not value. Example:
                ' X803_EsenteIva = False clears the cell instead of storing False.
                If (value = CType(False,Boolean)) Then
                    Me(Me.dtX803RG.X803_EsenteIvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_EsenteIvaColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The remaining Decimal properties return to the zero-as-null rule used by the amounts
        ''' above.
        ''' </summary>
        Public Property X803_VolAff() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VolAffColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_VolAffColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VolAffColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules on its own column; example: assigning 7.5 stores 7.5, and assigning 0 stores
        ''' DBNull.
        ''' </summary>
        Public Property X803_F32_StudiB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_F32_StudiBColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_F32_StudiBColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_F32_StudiBColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same get and set rules as the other Decimal properties; reading an unset cell gives 0.
        ''' </summary>
        Public Property X803_AltreOp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltreOpColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_AltreOpColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltreOpColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' X803_Iva and the related VAT properties that follow each have their own column, and
        ''' nothing in these setters keeps them in any arithmetic relation to one another; a caller
        ''' that needs such a relation must maintain it itself.
        ''' </summary>
        Public Property X803_Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_IvaColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_IvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_IvaColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-null rule; assigning 0 here clears only this cell and leaves X803_Iva
        ''' untouched.
        ''' </summary>
        Public Property X803_SplitPayment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_SplitPaymentColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_SplitPaymentColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_SplitPaymentColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Example: writing 300 here and 0 to X803_IvaDiCuiAnnoCorr stores 300 in this cell and
        ''' DBNull in the other.
        ''' </summary>
        Public Property X803_IvaDiCuiAnniPrec() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_IvaDiCuiAnniPrecColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_IvaDiCuiAnniPrecColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_IvaDiCuiAnniPrecColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as X803_IvaDiCuiAnniPrec, on a separate column.
        ''' </summary>
        Public Property X803_IvaDiCuiAnnoCorr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_IvaDiCuiAnnoCorrColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_IvaDiCuiAnnoCorrColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_IvaDiCuiAnnoCorrColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal conversion and null rules on its own column.
        ''' </summary>
        Public Property X803_IvaIntrattenimento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_IvaIntrattenimentoColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_IvaIntrattenimentoColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_IvaIntrattenimentoColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules; a DBNull cell reads as 0 and a 0 write produces DBNull.
        ''' </summary>
        Public Property X803_F35_StudiC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_F35_StudiCColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_F35_StudiCColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_F35_StudiCColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal rules; like the other properties, this getter cannot report whether the
        ''' cell is null.
        ''' </summary>
        Public Property X803_AltraIva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_AltraIvaColumn),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_AltraIvaColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_AltraIvaColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The only String property: the getter turns DBNull into "", and the setter stores at most
        ''' one character.
        ''' </summary>
        Public Property X803_Filler08() As String
            Get
                Try 
                    ' A cell holding a string is returned as is; a DBNull cell cannot be cast to
                    ' String and is handled by the Catch.
                    Return CType(Me(Me.dtX803RG.X803_Filler08Column),String)
                Catch e As System.InvalidCastException
                    ' A DBNull cell gives "" here rather than Nothing, so callers can call string
                    ' methods on the result without a null check.
                    Return CType("",String)
                End Try
            End Get
            Set
                ' In Visual Basic string comparison Nothing equals "", so assigning either Nothing
                ' or "" writes DBNull.
                If (value = "") Then
                    Me(Me.dtX803RG.X803_Filler08Column) = System.Convert.DBNull
                Else
                    ' Left keeps only the first character: assigning "XY" stores "X", and a
                    ' one-character value is stored unchanged, so a value written through this
                    ' setter never reads back longer than one character.
                    Me(Me.dtX803RG.X803_Filler08Column) = Left(value,1)
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Works like X803_EsenteIva: only True is stored, and False and null both read as False.
        ''' </summary>
        Public Property X803_FlagComp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_FlagCompColumn),Boolean)
                Catch e As System.InvalidCastException
                    Return CType(False,Boolean)
                End Try
            End Get
            Set
                ' Example: setting X803_FlagComp to True stores True; setting it back to False
                ' clears the cell to DBNull rather than storing False.
                If (value = CType(False,Boolean)) Then
                    Me(Me.dtX803RG.X803_FlagCompColumn) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_FlagCompColumn) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The four CompPosZ90x properties each use their own column and follow the Decimal
        ''' zero-as-null rules independently of one another.
        ''' </summary>
        Public Property X803_CompPosZ901() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompPosZ901Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_CompPosZ901Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompPosZ901Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as X803_CompPosZ901; assigning 0 here leaves the other three untouched.
        ''' </summary>
        Public Property X803_CompPosZ902() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompPosZ902Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_CompPosZ902Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompPosZ902Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same Decimal conversion and null rules on its own column.
        ''' </summary>
        Public Property X803_CompPosZ903() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompPosZ903Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_CompPosZ903Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompPosZ903Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules; reading an unset cell gives 0 rather than an error.
        ''' </summary>
        Public Property X803_CompPosZ904() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_CompPosZ904Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_CompPosZ904Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_CompPosZ904Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Same zero-as-null rules; example: assigning 22.00 stores 22.00, and assigning 0.00
        ''' stores DBNull.
        ''' </summary>
        Public Property X803_VarAumVal22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal22Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_VarAumVal22Column) = System.Convert.DBNull
                Else
                    Me(Me.dtX803RG.X803_VarAumVal22Column) = value
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The last property in the row follows the same Decimal rules as X803_VarAumVal22, on a
        ''' separate column.
        ''' </summary>
        Public Property X803_VarAumVal24() As Decimal
            Get
                Try 
                    Return CType(Me(Me.dtX803RG.X803_VarAumVal24Column),Decimal)
                Catch e As System.InvalidCastException
                    Return CType(0,Decimal)
                End Try
            End Get
            Set
                If (value = CType(0,Decimal)) Then
                    Me(Me.dtX803RG.X803_VarAumVal24Column) = System.Convert.DBNull
                Else
                    ' Reached for every non-zero value; the value is written to the cell
                    ' unchanged.
                    Me(Me.dtX803RG.X803_VarAumVal24Column) = value
                End If
            End Set
        End Property
        
    End Class
    
End Class
