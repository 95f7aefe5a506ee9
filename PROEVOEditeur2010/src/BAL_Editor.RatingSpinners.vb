' Holds, for a Windows Forms form, references to seven labels and forty-two numeric spin boxes,
' declared as labels each followed by a run of spin boxes. Each field is Nothing until assigned,
' so code that reads one must run after it is set. Because the fields are WithEvents, any method
' of the class with a Handles clause naming one is attached when that field is assigned and
' detached when it is replaced. The Inherits clause must match every other partial declaration of
' this class that states a base.
Partial Public Class BAL_Editor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label66 comes directly before the first run of spin boxes, as Label131 and Label67 do for
    ''' later runs.
    ''' </summary>
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown14 to NumericUpDown26 form an unbroken run of thirteen. Value is a Decimal, and
    ''' setting it in code outside Minimum to Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumericUpDown14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown18 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown19 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown20 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown21 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown23 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown24 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown25 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown26 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Four labels are declared together here, ahead of the run starting at NumericUpDown79.
    ''' </summary>
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown79 to NumericUpDown91 is a second run of thirteen.
    ''' </summary>
    Friend WithEvents NumericUpDown79 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown80 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown81 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown82 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown83 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown84 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown85 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown86 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown87 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown88 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown89 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown90 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown91 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label131 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown92 to NumericUpDown104 is a third run of thirteen.
    ''' </summary>
    Friend WithEvents NumericUpDown92 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown93 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown94 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown95 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown96 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown97 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown98 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown99 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown100 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown101 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown102 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown103 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown104 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label67 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only three spin boxes, 27 to 29, follow Label67, picking up the numbering after
    ''' NumericUpDown26.
    ''' </summary>
    Friend WithEvents NumericUpDown27 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown28 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown29 As System.Windows.Forms.NumericUpDown
End Class
