' Declares the controls this form part works with: selectors that step through fixed lists or
' numbers, check boxes, labels of the LabelT type and standard labels, a date-time picker and two
' buttons. The part holds no logic. Each field stays Nothing until a control object is assigned to
' it, so reading a member through a field before then raises a NullReferenceException. Because
' every field is declared WithEvents, any method with a Handles clause on one of these names is
' attached to whichever control the field holds at that moment.
Partial Public Class FrmVaporeL1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' A DomainUpDown steps through a list of string items; its SelectedIndex is -1 while no item
    ''' is chosen, and reading SelectedItem then gives Nothing.
    ''' </summary>
    Friend WithEvents DomainUpDown13 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown14 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown15 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown16 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown17 As System.Windows.Forms.DomainUpDown
    ''' <summary>
    ''' A NumericUpDown holds a Decimal Value kept between Minimum and Maximum; setting Value
    ''' outside that range in code throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown82 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown83 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown84 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' CheckedChanged is raised on every change of Checked, whether it comes from the user or from
    ''' code, so a handler that sets Checked itself can run again.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox25 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' LabelT is written without a namespace, so it must resolve through this project's namespace
    ''' or its imports.
    ''' </summary>
    Friend WithEvents LabelT224 As LabelT
    Friend WithEvents LabelT225 As LabelT
    Friend WithEvents LabelT226 As LabelT
    Friend WithEvents LabelT227 As LabelT
    Friend WithEvents LabelT228 As LabelT
    Friend WithEvents LabelT229 As LabelT
    Friend WithEvents LabelT230 As LabelT
    Friend WithEvents LabelT231 As LabelT
    Friend WithEvents LabelT232 As LabelT
    ''' <summary>
    ''' These selector fields follow the same rules as the first group; the numbers in their names
    ''' do not set their order or their link to any other control.
    ''' </summary>
    Friend WithEvents DomainUpDown9 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown10 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown11 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown6 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown7 As System.Windows.Forms.DomainUpDown
    Friend WithEvents DomainUpDown8 As System.Windows.Forms.DomainUpDown
    Friend WithEvents NumericUpDown81 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown40 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents LabelT233 As LabelT
    Friend WithEvents LabelT234 As LabelT
    Friend WithEvents LabelT235 As LabelT
    Friend WithEvents LabelT236 As LabelT
    Friend WithEvents LabelT237 As LabelT
    Friend WithEvents LabelT238 As LabelT
    Friend WithEvents LabelT239 As LabelT
    Friend WithEvents LabelT240 As LabelT
    Friend WithEvents LabelT241 As LabelT
    ''' <summary>
    ''' Standard labels display text only.
    ''' </summary>
    Friend WithEvents Label494 As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker's Value is a DateTime bounded by MinDate and MaxDate; assigning a date
    ''' outside them throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DTPF As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Click reaches a Handles-clause method only through the object the WithEvents field holds.
    ''' Assigning a new Button to the field detaches those handlers from the old button and attaches
    ''' them to the new one.
    ''' </summary>
    Friend WithEvents BFstop As System.Windows.Forms.Button
    Friend WithEvents BFstart As System.Windows.Forms.Button
    Friend WithEvents LabelT350 As LabelT
    Friend WithEvents LabelT351 As LabelT
    Friend WithEvents LabelT354 As LabelT
    Friend WithEvents LabelT355 As LabelT
    Friend WithEvents LabelT356 As LabelT
    Friend WithEvents LabelT366 As LabelT
    Friend WithEvents LabelT367 As LabelT
    Friend WithEvents LabelT368 As LabelT
    Friend WithEvents LabelT369 As LabelT
    Friend WithEvents LabelT370 As LabelT
    Friend WithEvents LabelT371 As LabelT
    Friend WithEvents LabelT357 As LabelT
    Friend WithEvents LabelT358 As LabelT
    Friend WithEvents LabelT359 As LabelT
    Friend WithEvents LabelT360 As LabelT
    Friend WithEvents LabelT361 As LabelT
    Friend WithEvents LabelT362 As LabelT
    Friend WithEvents LabelT375 As LabelT
    Friend WithEvents LabelT376 As LabelT
    Friend WithEvents LabelT377 As LabelT
    Friend WithEvents LabelT378 As LabelT
    Friend WithEvents LabelT379 As LabelT
    Friend WithEvents LabelT380 As LabelT
    Friend WithEvents LabelT372 As LabelT
    Friend WithEvents LabelT373 As LabelT
    Friend WithEvents LabelT374 As LabelT
    Friend WithEvents LabelT365 As LabelT
    Friend WithEvents LabelT364 As LabelT
    Friend WithEvents LabelT363 As LabelT
    Friend WithEvents LabelT353 As LabelT
    Friend WithEvents LabelT352 As LabelT
    Friend WithEvents LabelT381 As LabelT
    Friend WithEvents LabelT382 As LabelT
    Friend WithEvents LabelT383 As LabelT
    Friend WithEvents LabelT384 As LabelT
    Friend WithEvents LabelT385 As LabelT
    Friend WithEvents LabelT388 As LabelT
    Friend WithEvents LabelT389 As LabelT
    Friend WithEvents LabelT390 As LabelT
    Friend WithEvents LabelT391 As LabelT
    Friend WithEvents LabelT392 As LabelT
    Friend WithEvents LabelT386 As LabelT
    Friend WithEvents LabelT387 As LabelT
    ''' <summary>
    ''' These standard labels, like the LabelT fields above, raise no events of their own that this
    ''' part relies on. The WithEvents keyword only makes their events available to Handles clauses.
    ''' </summary>
    Friend WithEvents Label445 As System.Windows.Forms.Label
    Friend WithEvents Label441 As System.Windows.Forms.Label
    Friend WithEvents Label456 As System.Windows.Forms.Label
    Friend WithEvents Label458 As System.Windows.Forms.Label
    Friend WithEvents Label451 As System.Windows.Forms.Label
    Friend WithEvents Label454 As System.Windows.Forms.Label
    Friend WithEvents Label447 As System.Windows.Forms.Label
    Friend WithEvents Label449 As System.Windows.Forms.Label
    Friend WithEvents LabelT393 As LabelT
    Friend WithEvents Label460 As System.Windows.Forms.Label
    Friend WithEvents Label461 As System.Windows.Forms.Label
End Class
