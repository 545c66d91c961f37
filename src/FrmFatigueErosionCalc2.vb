' Declares, as fields of a Windows Forms form, the text boxes, labels and OLE DB objects that the
' rest of FrmFatigueErosionCalc2 works with. Every field except components is Friend WithEvents.
' That lets other code in the assembly reach them, and lets any Partial part of this class bind
' handlers to them with Handles clauses. No field has an initializer, so each stays Nothing until
' some code creates and assigns it, and using a member before then raises NullReferenceException.
' The text boxes fall into TR, TA and SA families with numeric suffixes, the commands into TRD,
' TRRD and SRD families numbered 1 to 10 plus ResultsRD, alongside one OleDbConnection.
Partial Public Class FrmFatigueErosionCalc2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because it is Private and not WithEvents, unlike every other field here, it cannot appear in
    ''' a Handles clause and cannot be seen outside this class.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Because the field is WithEvents, assigning a new TextBox to it detaches every Handles-bound
    ''' handler from the old instance and attaches it to the new one, and assigning Nothing detaches
    ''' them all; the same holds for each WithEvents field below.
    ''' </summary>
    Friend WithEvents TR105 As System.Windows.Forms.TextBox
    Friend WithEvents TR16 As System.Windows.Forms.TextBox
    Friend WithEvents TR26 As System.Windows.Forms.TextBox
    Friend WithEvents TR17 As System.Windows.Forms.TextBox
    Friend WithEvents TR27 As System.Windows.Forms.TextBox
    Friend WithEvents TR36 As System.Windows.Forms.TextBox
    Friend WithEvents TR46 As System.Windows.Forms.TextBox
    Friend WithEvents TR37 As System.Windows.Forms.TextBox
    Friend WithEvents TR47 As System.Windows.Forms.TextBox
    Friend WithEvents TR56 As System.Windows.Forms.TextBox
    Friend WithEvents TR66 As System.Windows.Forms.TextBox
    Friend WithEvents TR57 As System.Windows.Forms.TextBox
    Friend WithEvents TR67 As System.Windows.Forms.TextBox
    Friend WithEvents TR76 As System.Windows.Forms.TextBox
    Friend WithEvents TR86 As System.Windows.Forms.TextBox
    Friend WithEvents TR77 As System.Windows.Forms.TextBox
    Friend WithEvents TR95 As System.Windows.Forms.TextBox
    Friend WithEvents TR87 As System.Windows.Forms.TextBox
    Friend WithEvents TR104 As System.Windows.Forms.TextBox
    Friend WithEvents TR94 As System.Windows.Forms.TextBox
    Friend WithEvents TR85 As System.Windows.Forms.TextBox
    Friend WithEvents TR96 As System.Windows.Forms.TextBox
    Friend WithEvents TR75 As System.Windows.Forms.TextBox
    Friend WithEvents TR84 As System.Windows.Forms.TextBox
    Friend WithEvents TR74 As System.Windows.Forms.TextBox
    Friend WithEvents TR65 As System.Windows.Forms.TextBox
    Friend WithEvents TR55 As System.Windows.Forms.TextBox
    Friend WithEvents TR64 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declaration order follows neither family nor suffix, as TR106 here sits between TR64 and
    ''' TR54, so find a field by its exact name; the order has no effect at run time because none of
    ''' these fields has an initializer.
    ''' </summary>
    Friend WithEvents TR106 As System.Windows.Forms.TextBox
    Friend WithEvents TR54 As System.Windows.Forms.TextBox
    Friend WithEvents TR45 As System.Windows.Forms.TextBox
    Friend WithEvents TR35 As System.Windows.Forms.TextBox
    Friend WithEvents TR44 As System.Windows.Forms.TextBox
    Friend WithEvents TR34 As System.Windows.Forms.TextBox
    Friend WithEvents TR25 As System.Windows.Forms.TextBox
    Friend WithEvents TR15 As System.Windows.Forms.TextBox
    Friend WithEvents TR97 As System.Windows.Forms.TextBox
    Friend WithEvents TR24 As System.Windows.Forms.TextBox
    Friend WithEvents TR14 As System.Windows.Forms.TextBox
    Friend WithEvents TR103 As System.Windows.Forms.TextBox
    Friend WithEvents TR93 As System.Windows.Forms.TextBox
    Friend WithEvents TR83 As System.Windows.Forms.TextBox
    Friend WithEvents TR73 As System.Windows.Forms.TextBox
    Friend WithEvents TR63 As System.Windows.Forms.TextBox
    Friend WithEvents TR53 As System.Windows.Forms.TextBox
    Friend WithEvents TR43 As System.Windows.Forms.TextBox
    Friend WithEvents TR107 As System.Windows.Forms.TextBox
    Friend WithEvents TR33 As System.Windows.Forms.TextBox
    Friend WithEvents TR23 As System.Windows.Forms.TextBox
    Friend WithEvents TR13 As System.Windows.Forms.TextBox
    Friend WithEvents TR101 As System.Windows.Forms.TextBox
    Friend WithEvents TR91 As System.Windows.Forms.TextBox
    Friend WithEvents TR81 As System.Windows.Forms.TextBox
    Friend WithEvents TR71 As System.Windows.Forms.TextBox
    Friend WithEvents TR61 As System.Windows.Forms.TextBox
    Friend WithEvents TR51 As System.Windows.Forms.TextBox
    Friend WithEvents TR18 As System.Windows.Forms.TextBox
    Friend WithEvents TR41 As System.Windows.Forms.TextBox
    Friend WithEvents TR31 As System.Windows.Forms.TextBox
    Friend WithEvents TR21 As System.Windows.Forms.TextBox
    Friend WithEvents TR11 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' First of the OleDbCommand fields; a command runs only once its Connection is set and that
    ''' connection is open, otherwise ExecuteReader or ExecuteNonQuery throws
    ''' InvalidOperationException. As a WithEvents field it can bind only to events it inherits from
    ''' Component, such as Disposed.
    ''' </summary>
    Friend WithEvents TRRD2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TR28 As System.Windows.Forms.TextBox
    Friend WithEvents TR19 As System.Windows.Forms.TextBox
    Friend WithEvents TR29 As System.Windows.Forms.TextBox
    Friend WithEvents TR38 As System.Windows.Forms.TextBox
    Friend WithEvents TR48 As System.Windows.Forms.TextBox
    Friend WithEvents TR49 As System.Windows.Forms.TextBox
    Friend WithEvents TR58 As System.Windows.Forms.TextBox
    Friend WithEvents TR68 As System.Windows.Forms.TextBox
    Friend WithEvents TRRD7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TR39 As System.Windows.Forms.TextBox
    Friend WithEvents TR59 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The three command families reuse the numbers 1 to 10, so TRD3, TRRD3 and SRD3 are three
    ''' separate objects that share a number in their names only.
    ''' </summary>
    Friend WithEvents TRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TR69 As System.Windows.Forms.TextBox
    Friend WithEvents TR78 As System.Windows.Forms.TextBox
    Friend WithEvents TR88 As System.Windows.Forms.TextBox
    Friend WithEvents TR79 As System.Windows.Forms.TextBox
    Friend WithEvents TR89 As System.Windows.Forms.TextBox
    Friend WithEvents TR98 As System.Windows.Forms.TextBox
    Friend WithEvents TR108 As System.Windows.Forms.TextBox
    Friend WithEvents TRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRRD1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TA family begins here; like TR, its suffixes run from two digits, as in TA12, up to
    ''' four, as in TA1010.
    ''' </summary>
    Friend WithEvents TA1010 As System.Windows.Forms.TextBox
    Friend WithEvents TA910 As System.Windows.Forms.TextBox
    Friend WithEvents TA810 As System.Windows.Forms.TextBox
    Friend WithEvents TA710 As System.Windows.Forms.TextBox
    Friend WithEvents TR99 As System.Windows.Forms.TextBox
    Friend WithEvents TA610 As System.Windows.Forms.TextBox
    Friend WithEvents TA510 As System.Windows.Forms.TextBox
    Friend WithEvents TA410 As System.Windows.Forms.TextBox
    Friend WithEvents TA310 As System.Windows.Forms.TextBox
    Friend WithEvents TA210 As System.Windows.Forms.TextBox
    Friend WithEvents TA110 As System.Windows.Forms.TextBox
    Friend WithEvents TA109 As System.Windows.Forms.TextBox
    Friend WithEvents TA99 As System.Windows.Forms.TextBox
    Friend WithEvents TA108 As System.Windows.Forms.TextBox
    Friend WithEvents TA98 As System.Windows.Forms.TextBox
    Friend WithEvents TA89 As System.Windows.Forms.TextBox
    Friend WithEvents TA79 As System.Windows.Forms.TextBox
    Friend WithEvents TA88 As System.Windows.Forms.TextBox
    Friend WithEvents TA78 As System.Windows.Forms.TextBox
    Friend WithEvents TA69 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Suffixes such as 110 and 1010 do not split uniquely: "TR" &amp; 1 &amp; 10 and "TR" &amp; 11
    ''' &amp; 0 both give "TR110", so code that builds these names from numbers must be checked
    ''' against the exact spellings declared here. A lookup through Controls by name matches each
    ''' control's Name property, which declaring the field does not set.
    ''' </summary>
    Friend WithEvents TR109 As System.Windows.Forms.TextBox
    Friend WithEvents TR110 As System.Windows.Forms.TextBox
    Friend WithEvents TR210 As System.Windows.Forms.TextBox
    Friend WithEvents TR310 As System.Windows.Forms.TextBox
    Friend WithEvents TR410 As System.Windows.Forms.TextBox
    Friend WithEvents TR510 As System.Windows.Forms.TextBox
    Friend WithEvents TR610 As System.Windows.Forms.TextBox
    Friend WithEvents TR710 As System.Windows.Forms.TextBox
    Friend WithEvents TR810 As System.Windows.Forms.TextBox
    Friend WithEvents TR910 As System.Windows.Forms.TextBox
    Friend WithEvents TR1010 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Declared as a Label despite its txt prefix, so the user cannot type into it and it takes no
    ''' keyboard focus; only Label members are available on it.
    ''' </summary>
    Friend WithEvents txtCDTUnits As System.Windows.Forms.Label
    ''' <summary>
    ''' From here TRD10 down to TRD2, and then SRD10 down to SRD2, are declared in descending order.
    ''' TRD1, TRD3, SRD1 and SRD3 appear earlier in the list.
    ''' </summary>
    Friend WithEvents TRD10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents TRD2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents SRD2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Text is always a String, so any numeric use needs a conversion. For example, Double.TryParse
    ''' returns False on text such as "abc", while CDbl throws InvalidCastException on the same
    ''' text.
    ''' </summary>
    Friend WithEvents txtthickness As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The SA family begins here, but TA fields such as TA59, TA68 and TA58 are mixed into this
    ''' block, so searching by full name is more reliable than reading the block in order.
    ''' </summary>
    Friend WithEvents SA11 As System.Windows.Forms.TextBox
    Friend WithEvents SA21 As System.Windows.Forms.TextBox
    Friend WithEvents SA12 As System.Windows.Forms.TextBox
    Friend WithEvents SA22 As System.Windows.Forms.TextBox
    Friend WithEvents SA31 As System.Windows.Forms.TextBox
    Friend WithEvents SA41 As System.Windows.Forms.TextBox
    Friend WithEvents SA32 As System.Windows.Forms.TextBox
    Friend WithEvents SA42 As System.Windows.Forms.TextBox
    Friend WithEvents SA51 As System.Windows.Forms.TextBox
    Friend WithEvents SA61 As System.Windows.Forms.TextBox
    Friend WithEvents TA59 As System.Windows.Forms.TextBox
    Friend WithEvents TA68 As System.Windows.Forms.TextBox
    Friend WithEvents TA58 As System.Windows.Forms.TextBox
    Friend WithEvents TA49 As System.Windows.Forms.TextBox
    Friend WithEvents SA71 As System.Windows.Forms.TextBox
    Friend WithEvents SA81 As System.Windows.Forms.TextBox
    Friend WithEvents SA82 As System.Windows.Forms.TextBox
    Friend WithEvents SA91 As System.Windows.Forms.TextBox
    Friend WithEvents SA101 As System.Windows.Forms.TextBox
    Friend WithEvents SA92 As System.Windows.Forms.TextBox
    Friend WithEvents SA102 As System.Windows.Forms.TextBox
    Friend WithEvents SA13 As System.Windows.Forms.TextBox
    Friend WithEvents SA23 As System.Windows.Forms.TextBox
    Friend WithEvents SA14 As System.Windows.Forms.TextBox
    Friend WithEvents SA24 As System.Windows.Forms.TextBox
    Friend WithEvents SA33 As System.Windows.Forms.TextBox
    Friend WithEvents SA43 As System.Windows.Forms.TextBox
    Friend WithEvents SA34 As System.Windows.Forms.TextBox
    Friend WithEvents SA44 As System.Windows.Forms.TextBox
    Friend WithEvents SA53 As System.Windows.Forms.TextBox
    Friend WithEvents SA63 As System.Windows.Forms.TextBox
    Friend WithEvents SA54 As System.Windows.Forms.TextBox
    Friend WithEvents SA64 As System.Windows.Forms.TextBox
    Friend WithEvents SA73 As System.Windows.Forms.TextBox
    Friend WithEvents SA83 As System.Windows.Forms.TextBox
    Friend WithEvents SA74 As System.Windows.Forms.TextBox
    Friend WithEvents SA84 As System.Windows.Forms.TextBox
    Friend WithEvents SA93 As System.Windows.Forms.TextBox
    Friend WithEvents SA103 As System.Windows.Forms.TextBox
    Friend WithEvents SA94 As System.Windows.Forms.TextBox
    Friend WithEvents TA39 As System.Windows.Forms.TextBox
    Friend WithEvents TA48 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One of three Label fields, with Label1 and txtCDTUnits; the number in its name does not
    ''' match the count of labels declared.
    ''' </summary>
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TA61 As System.Windows.Forms.TextBox
    Friend WithEvents TA71 As System.Windows.Forms.TextBox
    Friend WithEvents TA81 As System.Windows.Forms.TextBox
    Friend WithEvents TA91 As System.Windows.Forms.TextBox
    Friend WithEvents TA101 As System.Windows.Forms.TextBox
    Friend WithEvents TA12 As System.Windows.Forms.TextBox
    Friend WithEvents TA22 As System.Windows.Forms.TextBox
    Friend WithEvents TA38 As System.Windows.Forms.TextBox
    Friend WithEvents TA29 As System.Windows.Forms.TextBox
    Friend WithEvents TA19 As System.Windows.Forms.TextBox
    Friend WithEvents TA28 As System.Windows.Forms.TextBox
    Friend WithEvents TA13 As System.Windows.Forms.TextBox
    Friend WithEvents TA23 As System.Windows.Forms.TextBox
    Friend WithEvents TA32 As System.Windows.Forms.TextBox
    Friend WithEvents TA42 As System.Windows.Forms.TextBox
    Friend WithEvents TA33 As System.Windows.Forms.TextBox
    Friend WithEvents TA43 As System.Windows.Forms.TextBox
    Friend WithEvents TA52 As System.Windows.Forms.TextBox
    Friend WithEvents TA18 As System.Windows.Forms.TextBox
    Friend WithEvents TA107 As System.Windows.Forms.TextBox
    Friend WithEvents TA62 As System.Windows.Forms.TextBox
    Friend WithEvents TA53 As System.Windows.Forms.TextBox
    Friend WithEvents TA97 As System.Windows.Forms.TextBox
    Friend WithEvents TA106 As System.Windows.Forms.TextBox
    Friend WithEvents TA96 As System.Windows.Forms.TextBox
    Friend WithEvents TA87 As System.Windows.Forms.TextBox
    Friend WithEvents TA77 As System.Windows.Forms.TextBox
    Friend WithEvents TA86 As System.Windows.Forms.TextBox
    Friend WithEvents TA76 As System.Windows.Forms.TextBox
    Friend WithEvents TA67 As System.Windows.Forms.TextBox
    Friend WithEvents TA63 As System.Windows.Forms.TextBox
    Friend WithEvents TA57 As System.Windows.Forms.TextBox
    Friend WithEvents TA66 As System.Windows.Forms.TextBox
    Friend WithEvents TA56 As System.Windows.Forms.TextBox
    Friend WithEvents TA47 As System.Windows.Forms.TextBox
    Friend WithEvents TA37 As System.Windows.Forms.TextBox
    Friend WithEvents TA46 As System.Windows.Forms.TextBox
    Friend WithEvents TA36 As System.Windows.Forms.TextBox
    Friend WithEvents TA27 As System.Windows.Forms.TextBox
    Friend WithEvents TA17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The only OleDbConnection field. It must be open before any command bound to it executes, and
    ''' closing or disposing it releases the provider connection. As a WithEvents field it allows
    ''' Handles on its StateChange and InfoMessage events.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents TA26 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The one OleDbCommand outside the numbered TRD, TRRD and SRD families; like them, it needs
    ''' its Connection set and open before it can execute.
    ''' </summary>
    Friend WithEvents ResultsRD As System.Data.OleDb.OleDbCommand
    Friend WithEvents TA16 As System.Windows.Forms.TextBox
    Friend WithEvents TA105 As System.Windows.Forms.TextBox
    Friend WithEvents TA95 As System.Windows.Forms.TextBox
    Friend WithEvents TA104 As System.Windows.Forms.TextBox
    Friend WithEvents TA94 As System.Windows.Forms.TextBox
    Friend WithEvents TA85 As System.Windows.Forms.TextBox
    Friend WithEvents TA75 As System.Windows.Forms.TextBox
    Friend WithEvents TA84 As System.Windows.Forms.TextBox
    Friend WithEvents TA74 As System.Windows.Forms.TextBox
    Friend WithEvents TA65 As System.Windows.Forms.TextBox
    Friend WithEvents TA55 As System.Windows.Forms.TextBox
    Friend WithEvents TA64 As System.Windows.Forms.TextBox
    Friend WithEvents TA54 As System.Windows.Forms.TextBox
    Friend WithEvents TA45 As System.Windows.Forms.TextBox
    Friend WithEvents TA35 As System.Windows.Forms.TextBox
    Friend WithEvents TA44 As System.Windows.Forms.TextBox
    Friend WithEvents TA34 As System.Windows.Forms.TextBox
    Friend WithEvents TA25 As System.Windows.Forms.TextBox
    Friend WithEvents TA15 As System.Windows.Forms.TextBox
    Friend WithEvents TA24 As System.Windows.Forms.TextBox
    Friend WithEvents TA14 As System.Windows.Forms.TextBox
    Friend WithEvents TA103 As System.Windows.Forms.TextBox
    Friend WithEvents TA93 As System.Windows.Forms.TextBox
    Friend WithEvents TA73 As System.Windows.Forms.TextBox
    Friend WithEvents TA102 As System.Windows.Forms.TextBox
    Friend WithEvents TA92 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Last field; like every text box here it is Friend, so other code in the assembly can set its
    ''' Text directly. TextChanged still fires when such a write changes the value, so handlers
    ''' bound to that event run for programmatic edits as well as typed ones.
    ''' </summary>
    Friend WithEvents TA83 As System.Windows.Forms.TextBox
End Class
