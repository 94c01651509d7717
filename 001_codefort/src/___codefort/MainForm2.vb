' Declares eighteen DoubleBufferedLabel fields and forty-six DoubleBufferedPanel fields for the
' sealed partial form MainForm2, all Friend and WithEvents, so any Handles clause on a method of
' this class binds to whatever control each field currently holds.
Namespace ___codefort
Partial Public NotInheritable Class MainForm2 : Inherits Form
    ''' <summary>
    ''' Each field starts as Nothing, and declaring it neither creates a control nor adds one to the
    ''' form's Controls collection, so reading a member before the field is assigned throws
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents FieldControl01 As DoubleBufferedLabel
    Friend WithEvents FieldControl02 As DoubleBufferedLabel
    Friend WithEvents FieldControl03 As DoubleBufferedLabel
    Friend WithEvents FieldControl04 As DoubleBufferedLabel
    Friend WithEvents FieldControl05 As DoubleBufferedLabel
    Friend WithEvents FieldControl06 As DoubleBufferedLabel
    ''' <summary>
    ''' Because the fields are WithEvents, assigning a new panel here detaches the Handles-bound
    ''' methods from the old object and attaches them to the new one, and assigning Nothing detaches
    ''' them all.
    ''' </summary>
    Friend WithEvents ViewControl01 As DoubleBufferedPanel
    Friend WithEvents ViewControl02 As DoubleBufferedPanel
    Friend WithEvents ViewControl03 As DoubleBufferedPanel
    Friend WithEvents ViewControl04 As DoubleBufferedPanel
    Friend WithEvents ViewControl05 As DoubleBufferedPanel
    Friend WithEvents ViewControl06 As DoubleBufferedPanel
    Friend WithEvents ViewControl07 As DoubleBufferedPanel
    Friend WithEvents ViewControl08 As DoubleBufferedPanel
    Friend WithEvents ViewControl09 As DoubleBufferedPanel
    Friend WithEvents ViewControl10 As DoubleBufferedPanel
    ''' <summary>
    ''' Labels and panels are numbered as two separate sequences, so FieldControl07 comes after
    ''' ViewControl10 in declaration order, and the order of these lines does not by itself set any
    ''' layout or tab order.
    ''' </summary>
    Friend WithEvents FieldControl07 As DoubleBufferedLabel
    Friend WithEvents ViewControl11 As DoubleBufferedPanel
    Friend WithEvents ViewControl12 As DoubleBufferedPanel
    Friend WithEvents ViewControl13 As DoubleBufferedPanel
    Friend WithEvents ViewControl14 As DoubleBufferedPanel
    Friend WithEvents ViewControl15 As DoubleBufferedPanel
    Friend WithEvents ViewControl16 As DoubleBufferedPanel
    Friend WithEvents FieldControl08 As DoubleBufferedLabel
    Friend WithEvents ViewControl17 As DoubleBufferedPanel
    Friend WithEvents ViewControl18 As DoubleBufferedPanel
    Friend WithEvents ViewControl19 As DoubleBufferedPanel
    Friend WithEvents ViewControl20 As DoubleBufferedPanel
    Friend WithEvents ViewControl21 As DoubleBufferedPanel
    Friend WithEvents ViewControl22 As DoubleBufferedPanel
    Friend WithEvents ViewControl23 As DoubleBufferedPanel
    Friend WithEvents ViewControl24 As DoubleBufferedPanel
    Friend WithEvents FieldControl09 As DoubleBufferedLabel
    Friend WithEvents ViewControl25 As DoubleBufferedPanel
    Friend WithEvents ViewControl26 As DoubleBufferedPanel
    Friend WithEvents ViewControl27 As DoubleBufferedPanel
    Friend WithEvents ViewControl28 As DoubleBufferedPanel
    Friend WithEvents ViewControl29 As DoubleBufferedPanel
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, and a
    ''' replacement made from outside the form still moves the form's Handles bindings to the new
    ''' control.
    ''' </summary>
    Friend WithEvents FieldControl10 As DoubleBufferedLabel
    Friend WithEvents FieldControl11 As DoubleBufferedLabel
    Friend WithEvents FieldControl12 As DoubleBufferedLabel
    Friend WithEvents FieldControl13 As DoubleBufferedLabel
    Friend WithEvents FieldControl14 As DoubleBufferedLabel
    Friend WithEvents FieldControl15 As DoubleBufferedLabel
    Friend WithEvents FieldControl16 As DoubleBufferedLabel
    Friend WithEvents FieldControl17 As DoubleBufferedLabel
    Friend WithEvents ViewControl30 As DoubleBufferedPanel
    Friend WithEvents ViewControl31 As DoubleBufferedPanel
    Friend WithEvents ViewControl32 As DoubleBufferedPanel
    Friend WithEvents ViewControl33 As DoubleBufferedPanel
    Friend WithEvents ViewControl34 As DoubleBufferedPanel
    Friend WithEvents ViewControl35 As DoubleBufferedPanel
    Friend WithEvents ViewControl36 As DoubleBufferedPanel
    Friend WithEvents ViewControl37 As DoubleBufferedPanel
    Friend WithEvents FieldControl18 As DoubleBufferedLabel
    Friend WithEvents ViewControl38 As DoubleBufferedPanel
    Friend WithEvents ViewControl39 As DoubleBufferedPanel
    Friend WithEvents ViewControl40 As DoubleBufferedPanel
    Friend WithEvents ViewControl41 As DoubleBufferedPanel
    Friend WithEvents ViewControl42 As DoubleBufferedPanel
    Friend WithEvents ViewControl43 As DoubleBufferedPanel
    Friend WithEvents ViewControl44 As DoubleBufferedPanel
    Friend WithEvents ViewControl45 As DoubleBufferedPanel
    ''' <summary>
    ''' ViewControl46 ends the panel sequence, which runs without gaps from 01 to 46, just as the
    ''' labels run without gaps from 01 to 18.
    ''' </summary>
    Friend WithEvents ViewControl46 As DoubleBufferedPanel
End Class
End Namespace
