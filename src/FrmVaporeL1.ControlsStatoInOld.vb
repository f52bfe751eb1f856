' Declares, as one part of the partial form class FrmVaporeL1, the fields for a set of labels, a
' group box, a tab control and two tab pages. Every field is Friend WithEvents. Code anywhere in
' the same assembly can read them, and methods whose Handles clauses name them are attached and
' detached automatically whenever a field is assigned. Each field starts as Nothing and holds no
' control until it is assigned, so these declarations neither create, place nor parent any
' control. The Inherits clause must agree with every other partial part of FrmVaporeL1, because
' the compiler merges all parts into one Form-derived type.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields typed lorvaDex.LabelT are declared the same way as the standard labels. A Handles
    ''' clause naming one of them can bind only to events that LabelT exposes.
    ''' </summary>
    Friend WithEvents LabelT167 As lorvaDex.LabelT
    Friend WithEvents LabelT168 As lorvaDex.LabelT
    Friend WithEvents LabelT169 As lorvaDex.LabelT
    ''' <summary>
    ''' The numbers in these names are neither sequential nor sorted. A field's name is its only
    ''' link to its handlers and references, so renaming one means updating each Handles clause and
    ''' reference that uses it.
    ''' </summary>
    Friend WithEvents Label468 As System.Windows.Forms.Label
    Friend WithEvents Label472 As System.Windows.Forms.Label
    Friend WithEvents Label470 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring the group box next to these labels does not put them inside it. A control belongs
    ''' to a container only once it is added to that container's Controls collection.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelT163 As lorvaDex.LabelT
    Friend WithEvents LabelT164 As lorvaDex.LabelT
    Friend WithEvents LabelT165 As lorvaDex.LabelT
    Friend WithEvents LabelT166 As lorvaDex.LabelT
    Friend WithEvents LabelT153 As lorvaDex.LabelT
    Friend WithEvents LabelT154 As lorvaDex.LabelT
    Friend WithEvents LabelT155 As lorvaDex.LabelT
    Friend WithEvents LabelT156 As lorvaDex.LabelT
    Friend WithEvents LabelT157 As lorvaDex.LabelT
    Friend WithEvents LabelT158 As lorvaDex.LabelT
    Friend WithEvents LabelT159 As lorvaDex.LabelT
    Friend WithEvents LabelT160 As lorvaDex.LabelT
    Friend WithEvents LabelT161 As lorvaDex.LabelT
    Friend WithEvents LabelT162 As lorvaDex.LabelT
    Friend WithEvents Label448 As System.Windows.Forms.Label
    Friend WithEvents Label450 As System.Windows.Forms.Label
    Friend WithEvents Label467 As System.Windows.Forms.Label
    Friend WithEvents Label459 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label466 As System.Windows.Forms.Label
    Friend WithEvents Label457 As System.Windows.Forms.Label
    Friend WithEvents Label465 As System.Windows.Forms.Label
    Friend WithEvents Label455 As System.Windows.Forms.Label
    Friend WithEvents Label464 As System.Windows.Forms.Label
    Friend WithEvents Label453 As System.Windows.Forms.Label
    Friend WithEvents Label463 As System.Windows.Forms.Label
    Friend WithEvents Label452 As System.Windows.Forms.Label
    Friend WithEvents Label462 As System.Windows.Forms.Label
    ''' <summary>
    ''' Reassigning a WithEvents field such as this tab control detaches its Handles-bound methods
    ''' from the old instance and attaches them to the new one. Event wiring therefore stays in step
    ''' when a control is swapped at run time.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' The tab pages TP_Stato_In_Old and TP_Stato_Out_Old are plain fields, and declaring them does
    ''' not add them to TabControl5. Their order as tabs follows the order in which they are added
    ''' to its TabPages, not the order in which they are declared.
    ''' </summary>
    Friend WithEvents TP_Stato_In_Old As System.Windows.Forms.TabPage
    Friend WithEvents LabelT31 As lorvaDex.LabelT
    Friend WithEvents LabelT21 As lorvaDex.LabelT
    Friend WithEvents LabelT22 As lorvaDex.LabelT
    Friend WithEvents LabelT23 As lorvaDex.LabelT
    Friend WithEvents LabelT24 As lorvaDex.LabelT
    Friend WithEvents LabelT25 As lorvaDex.LabelT
    Friend WithEvents LabelT26 As lorvaDex.LabelT
    Friend WithEvents LabelT27 As lorvaDex.LabelT
    Friend WithEvents LabelT28 As lorvaDex.LabelT
    Friend WithEvents LabelT29 As lorvaDex.LabelT
    Friend WithEvents LabelT30 As lorvaDex.LabelT
    Friend WithEvents LabelT20 As lorvaDex.LabelT
    Friend WithEvents LabelT19 As lorvaDex.LabelT
    Friend WithEvents LabelT18 As lorvaDex.LabelT
    Friend WithEvents LabelT17 As lorvaDex.LabelT
    Friend WithEvents LabelT16 As lorvaDex.LabelT
    Friend WithEvents LabelT15 As lorvaDex.LabelT
    Friend WithEvents LabelT14 As lorvaDex.LabelT
    Friend WithEvents LabelT13 As lorvaDex.LabelT
    Friend WithEvents LabelT12 As lorvaDex.LabelT
    Friend WithEvents LabelT11 As lorvaDex.LabelT
    Friend WithEvents LabelT10 As lorvaDex.LabelT
    Friend WithEvents LabelT9 As lorvaDex.LabelT
    Friend WithEvents LabelT8 As lorvaDex.LabelT
    Friend WithEvents LabelT7 As lorvaDex.LabelT
    Friend WithEvents LabelT6 As lorvaDex.LabelT
    Friend WithEvents LabelT5 As lorvaDex.LabelT
    Friend WithEvents LabelT4 As lorvaDex.LabelT
    Friend WithEvents LabelT3 As lorvaDex.LabelT
    ''' <summary>
    ''' The order of declarations in this block has no effect on layout or z-order. Both follow the
    ''' order in which controls are added to their parents.
    ''' </summary>
    Friend WithEvents Label557 As System.Windows.Forms.Label
    Friend WithEvents Label552 As System.Windows.Forms.Label
    Friend WithEvents Label549 As System.Windows.Forms.Label
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label442 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label444 As System.Windows.Forms.Label
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label446 As System.Windows.Forms.Label
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label440 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label436 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    Friend WithEvents TP_Stato_Out_Old As System.Windows.Forms.TabPage
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label560 As System.Windows.Forms.Label
    Friend WithEvents Label354 As System.Windows.Forms.Label
    Friend WithEvents Label524 As System.Windows.Forms.Label
    Friend WithEvents Label527 As System.Windows.Forms.Label
    Friend WithEvents Label532 As System.Windows.Forms.Label
    Friend WithEvents Label535 As System.Windows.Forms.Label
    Friend WithEvents Label540 As System.Windows.Forms.Label
    Friend WithEvents Label543 As System.Windows.Forms.Label
    Friend WithEvents Label548 As System.Windows.Forms.Label
    Friend WithEvents Label556 As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting any of these fields to Nothing unhooks its Handles-bound methods. It does not remove
    ''' or dispose the control instance the field held, which stays wherever it was added.
    ''' </summary>
    Friend WithEvents LabelT51 As lorvaDex.LabelT
    Friend WithEvents LabelT52 As lorvaDex.LabelT
    Friend WithEvents LabelT53 As lorvaDex.LabelT
    Friend WithEvents LabelT54 As lorvaDex.LabelT
    Friend WithEvents LabelT55 As lorvaDex.LabelT
    Friend WithEvents LabelT56 As lorvaDex.LabelT
    Friend WithEvents LabelT57 As lorvaDex.LabelT
    Friend WithEvents LabelT33 As lorvaDex.LabelT
End Class
