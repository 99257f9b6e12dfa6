' Declares the Form1 controls as WithEvents fields in one part of a partial class, and the
' compiler merges this part with any other part into a single Form1 type derived from Form. Each
' field holds Nothing until code assigns a control to it, and handlers bound through Handles run
' only after that assignment. Declaring a field does not put a control on screen or inside another
' control. The declaration order follows a repeating pattern of tab page, three buttons, a group
' of three combo box and label pairs, then a group of six combo boxes and six labels.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method with a Handles clause on one of these fields attach to whatever
    ''' control that field holds. Assigning a new control to the field moves those handlers onto it,
    ''' and assigning Nothing detaches them. Renaming a field breaks every Handles clause and
    ''' reference that names it, so a rename has to be made everywhere at once.
    ''' </summary>
    Friend WithEvents ComboBox323 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Until it is assigned, reading a member such as SelectedItem or Text through this field
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents ComboBox324 As System.Windows.Forms.ComboBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label412 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaring TabPage38 next to GroupBox129 and the following controls does not make it their
    ''' parent, because parentage comes only from a Controls collection or the Parent property.
    ''' </summary>
    Friend WithEvents TabPage38 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox129 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These two text boxes are the only TextBox fields in this part, and each is its own field
    ''' with its own Handles bindings.
    ''' </summary>
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label414 As System.Windows.Forms.Label
    ''' <summary>
    ''' One handler can list several of these buttons in a single Handles clause, such as
    ''' Button111.Click, Button112.Click, and its sender argument then tells which button raised the
    ''' event.
    ''' </summary>
    Friend WithEvents Button111 As System.Windows.Forms.Button
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents Button113 As System.Windows.Forms.Button
    ''' <summary>
    ''' In declaration order, three ComboBox and Label pairs alternate here, and the same
    ''' alternation comes back after GroupBox133 and GroupBox136.
    ''' </summary>
    Friend WithEvents GroupBox130 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox325 As System.Windows.Forms.ComboBox
    Friend WithEvents Label415 As System.Windows.Forms.Label
    Friend WithEvents ComboBox326 As System.Windows.Forms.ComboBox
    Friend WithEvents Label416 As System.Windows.Forms.Label
    Friend WithEvents ComboBox327 As System.Windows.Forms.ComboBox
    Friend WithEvents Label417 As System.Windows.Forms.Label
    ''' <summary>
    ''' Six combo boxes are declared first and their six labels after them, so no label's position
    ''' in this list pairs it with a particular combo box.
    ''' </summary>
    Friend WithEvents GroupBox131 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox328 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox329 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox330 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox331 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox332 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox333 As System.Windows.Forms.ComboBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents Label423 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not only
    ''' this form. Any such replacement also carries the event handlers across.
    ''' </summary>
    Friend WithEvents TabControl5 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' TabPage30 comes after TabPage38 in this list, but field order has no effect on the order of
    ''' tabs, which follows the order of the TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents TabPage30 As System.Windows.Forms.TabPage
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents GroupBox133 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox334 As System.Windows.Forms.ComboBox
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents ComboBox335 As System.Windows.Forms.ComboBox
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents ComboBox336 As System.Windows.Forms.ComboBox
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents GroupBox134 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox337 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox338 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox339 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox340 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox341 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox342 As System.Windows.Forms.ComboBox
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents Label433 As System.Windows.Forms.Label
    Friend WithEvents Label434 As System.Windows.Forms.Label
    ''' <summary>
    ''' This block repeats the TabPage30 sequence field for field, so a change made to one set
    ''' usually has to be matched in the other.
    ''' </summary>
    Friend WithEvents TabPage39 As System.Windows.Forms.TabPage
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents Button119 As System.Windows.Forms.Button
    Friend WithEvents GroupBox136 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox343 As System.Windows.Forms.ComboBox
    Friend WithEvents Label437 As System.Windows.Forms.Label
    Friend WithEvents ComboBox344 As System.Windows.Forms.ComboBox
    Friend WithEvents Label438 As System.Windows.Forms.Label
    Friend WithEvents ComboBox345 As System.Windows.Forms.ComboBox
    Friend WithEvents Label439 As System.Windows.Forms.Label
    Friend WithEvents GroupBox137 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox346 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox347 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox348 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox349 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox350 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox351 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A field added here needs WithEvents before any Handles clause can name it.
    ''' </summary>
    Friend WithEvents Label440 As System.Windows.Forms.Label
End Class
