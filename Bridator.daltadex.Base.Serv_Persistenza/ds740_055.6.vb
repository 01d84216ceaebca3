' Gives the row type _740_055Row one strongly typed property per column, reading through the base
' class's GetFieldlong or GetFieldShort and writing through SetField. Every accessor finds its
' column through the row's dt740_055 member. It passes both this row's cell for that column and
' the column's own name, so the value and the name always come from the same column object. Most
' Long columns appear twice: a read/write property whose getter always passes False as the third
' argument, and a read-only overload that forwards the caller's bolNegative unchanged. The Short
' flag column and the final N47c31_Acc column each have only a single read/write property.
Imports System
Imports System.Data
Imports Bridator.Framework.Base.Serv_DefBase

Partial Public Class ds740_055
    Inherits Bridator.Framework.Base.Serv_DefBase.DataSetBase
    
    Partial Public Class _740_055Row
        Inherits Bridator.Framework.Base.Serv_DefBase.DataRowBase
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public Property N32C17_Acc As Long
            Get
                ' The cell is fetched through the row's indexer, keyed by the column object, with
                ' False fixed as the flag, so row.N32C17_Acc and row.N32C17_Acc(False) reach
                ' GetFieldlong with identical arguments.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C17_AccColumn),Me.dt740_055.N32C17_AccColumn.ColumnName,False)
            End Get
            Set
                ' SetField receives three arguments in this order: the cell's current content, the
                ' new Long, and the column name. Keep that order if another column is added by
                ' copying this block.
                MyBase.SetField(Me(Me.dt740_055.N32C17_AccColumn), value, Me.dt740_055.N32C17_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public ReadOnly Property N32C17_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' VB picks this overload by its argument. row.N32C17_Acc(True) reads the same
                ' column as the plain property but passes True where that one passes False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C17_AccColumn),Me.dt740_055.N32C17_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public Property N32C18_Acc As Long
            Get
                ' This is the same read as N32C17_Acc, aimed at N32C18_AccColumn. Both references
                ' on this line must name the same column, or the value and the reported name would
                ' describe different fields.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C18_AccColumn),Me.dt740_055.N32C18_AccColumn.ColumnName,False)
            End Get
            Set
                ' An assignment here changes only N32C18_AccColumn of this row. Nothing in this
                ' class copies or totals the value into the neighbouring columns.
                MyBase.SetField(Me(Me.dt740_055.N32C18_AccColumn), value, Me.dt740_055.N32C18_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public ReadOnly Property N32C18_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Only a Get block exists, so the bolNegative form can be used in expressions but
                ' cannot be the target of an assignment.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C18_AccColumn),Me.dt740_055.N32C18_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public Property N32C19_Acc As Long
            Get
                ' This reads the third stored amount of the N32 group with the flag fixed to
                ' False, just like its two neighbours above.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C19_AccColumn),Me.dt740_055.N32C19_AccColumn.ColumnName,False)
            End Get
            Set
                ' The new value goes straight to SetField along with the current cell and the name
                ' taken from N32C19_AccColumn.
                MyBase.SetField(Me(Me.dt740_055.N32C19_AccColumn), value, Me.dt740_055.N32C19_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Accertamenti riferiti al 2015
		'''</summary>
        Public ReadOnly Property N32C19_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' A caller wanting the other handling of the flag writes row.N32C19_Acc(True). The
                ' stored cell is the same one the parameterless form reads.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N32C19_AccColumn),Me.dt740_055.N32C19_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Di cui non utilizzabili in compensazione
		'''</summary>
        Public Property N33DiCuiNoUti_Acc As Long
            Get
                ' The column is reached through dt740_055 each time the property is read; this
                ' class keeps no cached copy of the value.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33DiCuiNoUti_AccColumn),Me.dt740_055.N33DiCuiNoUti_AccColumn.ColumnName,False)
            End Get
            Set
                ' Writing here leaves the N33 total column untouched. Any relation between this
                ' portion and N33_Acc is not enforced by this setter.
                MyBase.SetField(Me(Me.dt740_055.N33DiCuiNoUti_AccColumn), value, Me.dt740_055.N33DiCuiNoUti_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Di cui non utilizzabili in compensazione
		'''</summary>
        Public ReadOnly Property N33DiCuiNoUti_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The caller's bolNegative flows unchanged into GetFieldlong as the third
                ' argument.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33DiCuiNoUti_AccColumn),Me.dt740_055.N33DiCuiNoUti_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Di cui soggetti all'obbligo del visto o sottoscrizione
		'''</summary>
        Public Property N33Sos_Acc As Long
            Get
                ' The getter reads N33Sos_AccColumn with False and reports that column's name to
                ' the base reader.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33Sos_AccColumn),Me.dt740_055.N33Sos_AccColumn.ColumnName,False)
            End Get
            Set
                ' This setter uses the same three-argument SetField call as every Long column in
                ' this class, so the base class handles all of them in one place.
                MyBase.SetField(Me(Me.dt740_055.N33Sos_AccColumn), value, Me.dt740_055.N33Sos_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Di cui soggetti all'obbligo del visto o sottoscrizione
		'''</summary>
        Public ReadOnly Property N33Sos_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The flag-taking overload shares the getter body of the property above; only the
                ' third argument differs.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33Sos_AccColumn),Me.dt740_055.N33Sos_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Di cui soggetti alla ritenuta operata su accertamento
		'''</summary>
        Public Property N33Rit_Acc As Long
            Get
                ' This reads the withholding portion stored in N33Rit_AccColumn, using the default
                ' flag of False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33Rit_AccColumn),Me.dt740_055.N33Rit_AccColumn.ColumnName,False)
            End Get
            Set
                ' The assigned Long is stored as given; no range check or sign change happens in
                ' this setter.
                MyBase.SetField(Me(Me.dt740_055.N33Rit_AccColumn), value, Me.dt740_055.N33Rit_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Di cui soggetti alla ritenuta operata su accertamento
		'''</summary>
        Public ReadOnly Property N33Rit_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' row.N33Rit_Acc(True) and row.N33Rit_Acc(False) read the same cell and differ
                ' only in what GetFieldlong receives as its last argument.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33Rit_AccColumn),Me.dt740_055.N33Rit_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''IMPOSTA NETTA DIFFERENZA                        NEGATIVO  (33 o 31 - 32)
		'''</summary>
        Public Property N33_Acc As Long
            Get
                ' The summary describes this as a difference, but this row only stores and returns
                ' it. Nothing here computes it from the N31 or N32 columns.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33_AccColumn),Me.dt740_055.N33_AccColumn.ColumnName,False)
            End Get
            Set
                ' Whatever computes the difference must assign it through this setter, because the
                ' getter returns exactly the stored cell.
                MyBase.SetField(Me(Me.dt740_055.N33_AccColumn), value, Me.dt740_055.N33_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''IMPOSTA NETTA DIFFERENZA                        NEGATIVO  (33 o 31 - 32)
		'''</summary>
        Public ReadOnly Property N33_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True here is the way to read this column with the flag set. The
                ' parameterless property never does that.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N33_AccColumn),Me.dt740_055.N33_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati da scomputare da imposta residua
		'''</summary>
        Public Property N34_Acc As Long
            Get
                ' This reads N34_AccColumn with the flag fixed to False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N34_AccColumn),Me.dt740_055.N34_AccColumn.ColumnName,False)
            End Get
            Set
                ' The column name is read from the column object on every call rather than written
                ' as text, so renaming the column in the table keeps this setter consistent.
                MyBase.SetField(Me(Me.dt740_055.N34_AccColumn), value, Me.dt740_055.N34_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati da scomputare da imposta residua
		'''</summary>
        Public ReadOnly Property N34_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' This is the read-only companion of N34_Acc and forwards bolNegative untouched.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N34_AccColumn),Me.dt740_055.N34_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''SOMME ACCERTATE PER IMPOSTE SOSTITUTIVE - DETTAGLIO              Codice
		'''Regione
		'''</summary>
        Public Property N47c1_Acc As Long
            Get
                ' The first column of the N47 detail block is held as a Long, like the amounts
                ' that follow it, and read with the flag False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c1_AccColumn),Me.dt740_055.N47c1_AccColumn.ColumnName,False)
            End Get
            Set
                ' It is assigned as a Long through the shared SetField call, with the current cell
                ' and N47c1_AccColumn's name.
                MyBase.SetField(Me(Me.dt740_055.N47c1_AccColumn), value, Me.dt740_055.N47c1_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''SOMME ACCERTATE PER IMPOSTE SOSTITUTIVE - DETTAGLIO              Codice
		'''Regione
		'''</summary>
        Public ReadOnly Property N47c1_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative overload exists for this column as well, even though its summary
                ' names a code rather than an amount.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c1_AccColumn),Me.dt740_055.N47c1_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Ritenute accertate
		'''</summary>
        Public Property N47c2_Acc As Long
            Get
                ' This reads the assessed withholdings stored in N47c2_AccColumn.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c2_AccColumn),Me.dt740_055.N47c2_AccColumn.ColumnName,False)
            End Get
            Set
                ' The write goes through the same SetField overload, keyed by N47c2_AccColumn.
                MyBase.SetField(Me(Me.dt740_055.N47c2_AccColumn), value, Me.dt740_055.N47c2_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Ritenute accertate
		'''</summary>
        Public ReadOnly Property N47c2_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c2_AccColumn),Me.dt740_055.N47c2_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Interessi
		'''</summary>
        Public Property N47c3_Acc As Long
            Get
                ' This reads the interest column with the flag fixed to False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c3_AccColumn),Me.dt740_055.N47c3_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c3_AccColumn), value, Me.dt740_055.N47c3_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Interessi
		'''</summary>
        Public ReadOnly Property N47c3_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The interest column can be read with an explicit bolNegative through this
                ' overload.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c3_AccColumn),Me.dt740_055.N47c3_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''SOMME ACCERTATE PER IMPOSTE SOSTITUTIVE - DETTAGLIO              In caso
		'''contribuente non residente nel territorio dello Stato barrare la
		'''casella
		'''</summary>
        Public Property N47c6_Acc_Flag As Short
            Get
                ' GetFieldShort takes only the cell and the column name, with no flag argument,
                ' and returns a Short. So this flag has no bolNegative overload.
                Return MyBase.GetFieldShort(Me(Me.dt740_055.N47c6_Acc_FlagColumn),Me.dt740_055.N47c6_Acc_FlagColumn.ColumnName)
            End Get
            Set
                ' A Short is handed to SetField here, while the Long columns hand it a Long. Both
                ' go through the same member name.
                MyBase.SetField(Me(Me.dt740_055.N47c6_Acc_FlagColumn), value, Me.dt740_055.N47c6_Acc_FlagColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''SOMME ACCERTATE PER IMPOSTE SOSTITUTIVE - DETTAGLIO              In caso
		'''contribuente non residente nel territorio dello Stato barrare la
		'''casella
		'''</summary>
        Public Property N47c6_Acc As Long
            Get
                ' N47c6_Acc and N47c6_Acc_Flag are separate columns. Setting one through these
                ' properties never changes the other.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c6_AccColumn),Me.dt740_055.N47c6_AccColumn.ColumnName,False)
            End Get
            Set
                ' This stores the Long amount in N47c6_AccColumn, leaving the Short flag column as
                ' it was.
                MyBase.SetField(Me(Me.dt740_055.N47c6_AccColumn), value, Me.dt740_055.N47c6_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''SOMME ACCERTATE PER IMPOSTE SOSTITUTIVE - DETTAGLIO              In caso
		'''contribuente non residente nel territorio dello Stato barrare la
		'''casella
		'''</summary>
        Public ReadOnly Property N47c6_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Only the Long column N47c6_Acc gets this read-only flag-taking form.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c6_AccColumn),Me.dt740_055.N47c6_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Credito imposta sostitutiva degli Intermediari
		'''</summary>
        Public Property N47c11_Acc As Long
            Get
                ' This reads N47c11_AccColumn with False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c11_AccColumn),Me.dt740_055.N47c11_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c11_AccColumn), value, Me.dt740_055.N47c11_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Credito imposta sostitutiva degli Intermediari
		'''</summary>
        Public ReadOnly Property N47c11_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' The bolNegative argument is forwarded unchanged for the intermediaries' credit
                ' column.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c11_AccColumn),Me.dt740_055.N47c11_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Sanzioni
		'''</summary>
        Public Property N47c12_Acc As Long
            Get
                ' This reads the penalties column with the default flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c12_AccColumn),Me.dt740_055.N47c12_AccColumn.ColumnName,False)
            End Get
            Set
                ' A penalty amount is written as a Long with the same argument order as the other
                ' setters.
                MyBase.SetField(Me(Me.dt740_055.N47c12_AccColumn), value, Me.dt740_055.N47c12_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Sanzioni
		'''</summary>
        Public ReadOnly Property N47c12_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c12_AccColumn),Me.dt740_055.N47c12_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati (da scomputare da imposta residua)
		'''</summary>
        Public Property N47c13_Acc As Long
            Get
                ' N47c13_Acc is a separate column from N34_Acc even though their summaries are
                ' nearly the same, so writing one does not update the other.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c13_AccColumn),Me.dt740_055.N47c13_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c13_AccColumn), value, Me.dt740_055.N47c13_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati (da scomputare da imposta residua)
		'''</summary>
        Public ReadOnly Property N47c13_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c13_AccColumn),Me.dt740_055.N47c13_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Codice 1
		'''</summary>
        Public Property N47c14_Acc As Long
            Get
                ' The first code slot is stored as a Long and read through GetFieldlong like the
                ' amounts.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c14_AccColumn),Me.dt740_055.N47c14_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c14_AccColumn), value, Me.dt740_055.N47c14_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Codice 1
		'''</summary>
        Public ReadOnly Property N47c14_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c14_AccColumn),Me.dt740_055.N47c14_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Codice 2
		'''</summary>
        Public Property N47c15_Acc As Long
            Get
                ' The second code slot mirrors the first, using N47c15_AccColumn.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c15_AccColumn),Me.dt740_055.N47c15_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c15_AccColumn), value, Me.dt740_055.N47c15_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Codice 2
		'''</summary>
        Public ReadOnly Property N47c15_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c15_AccColumn),Me.dt740_055.N47c15_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Importi accertati
		'''</summary>
        Public Property N47c21_Acc As Long
            Get
                ' This reads the assessed amounts column with the flag fixed to False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c21_AccColumn),Me.dt740_055.N47c21_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c21_AccColumn), value, Me.dt740_055.N47c21_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Importi accertati
		'''</summary>
        Public ReadOnly Property N47c21_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c21_AccColumn),Me.dt740_055.N47c21_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati da scomputare da imposta
		'''</summary>
        Public Property N47c26_Acc As Long
            Get
                ' Like N47c13_Acc, this credit column is independent storage and is read with
                ' False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c26_AccColumn),Me.dt740_055.N47c26_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c26_AccColumn), value, Me.dt740_055.N47c26_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Crediti verso erario non utilizzati da scomputare da imposta
		'''</summary>
        Public ReadOnly Property N47c26_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c26_AccColumn),Me.dt740_055.N47c26_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Ritenute applicate a titolo d'acconto
		'''</summary>
        Public Property N47c27_Acc As Long
            Get
                ' This reads the advance withholdings column with the flag False.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c27_AccColumn),Me.dt740_055.N47c27_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c27_AccColumn), value, Me.dt740_055.N47c27_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Ritenute applicate a titolo d'acconto
		'''</summary>
        Public ReadOnly Property N47c27_Acc(ByVal bolNegative As Boolean) As Long
            Get
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c27_AccColumn),Me.dt740_055.N47c27_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Acconti trattenuti
		'''</summary>
        Public Property N47c28_Acc As Long
            Get
                ' This reads the retained advances column with the default flag.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c28_AccColumn),Me.dt740_055.N47c28_AccColumn.ColumnName,False)
            End Get
            Set
                MyBase.SetField(Me(Me.dt740_055.N47c28_AccColumn), value, Me.dt740_055.N47c28_AccColumn.ColumnName)
            End Set
        End Property
        
        '''<summary>
		'''Acconti trattenuti
		'''</summary>
        Public ReadOnly Property N47c28_Acc(ByVal bolNegative As Boolean) As Long
            Get
                ' Passing True reads N47c28_AccColumn with the flag set. It is the last column
                ' here with a flag-taking overload.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c28_AccColumn),Me.dt740_055.N47c28_AccColumn.ColumnName,bolNegative)
            End Get
        End Property
        
        '''<summary>
		'''Il contribuente ha presentato instanza di rimbors al sostituto
		'''</summary>
        Public Property N47c31_Acc As Long
            Get
                ' Although its summary reads like a yes/no question, this column is typed Long and
                ' read through GetFieldlong with False, unlike the Short flag column.
                Return MyBase.GetFieldlong(Me(Me.dt740_055.N47c31_AccColumn),Me.dt740_055.N47c31_AccColumn.ColumnName,False)
            End Get
            Set
                ' This is the only way to set N47c31_Acc. The value goes through SetField with the
                ' column's current cell and name.
                MyBase.SetField(Me(Me.dt740_055.N47c31_AccColumn), value, Me.dt740_055.N47c31_AccColumn.ColumnName)
            End Set
        End Property
        
    End Class
    
End Class
