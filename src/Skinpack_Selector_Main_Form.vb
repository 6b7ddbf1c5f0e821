' Declares part of a Windows Forms window as Label, CheckBox and TabPage fields, each marked
' Friend WithEvents. Friend makes the fields reachable from anywhere in the same assembly.
' WithEvents lets any method in the class that uses a Handles clause on one of these fields bind
' to whichever control the field holds at that moment. None of the controls is created, placed or
' given text here. Because the class is Partial, these declarations join any other Partial parts
' of Skinpack_Selector_Main_Form into one class.
Partial Public Class Skinpack_Selector_Main_Form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each Label field holds Nothing until a control is assigned to it. Reading Text or any other
    ''' member before that raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Being WithEvents, a handler declared with Handles cb121B.CheckedChanged runs whenever the
    ''' box is toggled. If the field is later assigned a different CheckBox, that handler moves to
    ''' the new control and stops firing for the old one.
    ''' </summary>
    Friend WithEvents cb121B As System.Windows.Forms.CheckBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection. Declaring
    ''' the field displays nothing by itself.
    ''' </summary>
    Friend WithEvents TPFrance As System.Windows.Forms.TabPage
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents cbG1R As System.Windows.Forms.CheckBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' A newly constructed CheckBox starts with Checked set to False, so code that reads this box
    ''' before the user touches it sees it unticked.
    ''' </summary>
    Friend WithEvents cbAMX1375 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents cbELCEven90 As System.Windows.Forms.CheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TPUK As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    ''' <summary>
    ''' Same WithEvents rule as the other CheckBox fields. Replacing the control in this field
    ''' rewires any Handles-based handlers to the new instance.
    ''' </summary>
    Friend WithEvents cbFV4005 As System.Windows.Forms.CheckBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TPItaly As System.Windows.Forms.TabPage
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents cbProgettoM35 As System.Windows.Forms.CheckBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents TPSweden As System.Windows.Forms.TabPage
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents cbSTRVS1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TPPoland As System.Windows.Forms.TabPage
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' This TabPage and the earlier ones hold no child controls through these declarations. Labels
    ''' and check boxes appear on a page only once they are added to that page's Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents TPUSSR As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Last field declared in the class part. Like every field above it, it stays Nothing until
    ''' something assigns a control to it.
    ''' </summary>
    Friend WithEvents Label83 As System.Windows.Forms.Label

End Class
