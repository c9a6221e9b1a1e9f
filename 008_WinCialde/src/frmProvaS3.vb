' Declares the controls of a Windows Forms form: a tab control with one page, two group boxes, two
' loose labels and 127 more labels in four numbered series, plus a components container and one
' class-level Control reference. Every control field is Friend WithEvents, so methods declared
' with Handles clauses bind to whichever object the field currently holds. Option Strict On
' forbids implicit narrowing conversions and late binding throughout, and Option Explicit On
' requires every variable to be declared. The three Imports let the shared members of those
' modules be used without qualifying them by module name.
#Region "Option e Imports"
Option Strict On
Option Explicit On

Imports WinCialde.CModOption
Imports WinCialde.CModDati
Imports WinCialde.CModComuni
#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProvaS3
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    ''' <summary>
    ''' Typed as IContainer so that non-visual components can be registered in one place and
    ''' disposed together with the form; it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents makes it a property underneath: assigning a new object detaches
    ''' Handles-bound handlers from the old one and attaches them to the new one, so replacing a
    ''' control keeps its handlers working.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    ''' <summary>
    ''' Only one tab page is declared, so any extra pages added to TabControl1 would have no named
    ''' field to reach them by.
    ''' </summary>
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Two group boxes are declared; which labels sit inside each one depends on how the controls
    ''' are added to their parents, not on the order of these declarations.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Declaration order here has no effect at run time; only the order in which controls are added
    ''' to a parent's Controls collection decides their stacking and tab order.
    ''' </summary>
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The Label2 series runs without gaps from Label2_70 down to Label2_33, 38 labels in all,
    ''' declared in blocks of ten interleaved with the Label1 blocks.
    ''' </summary>
    Friend WithEvents Label2_70 As System.Windows.Forms.Label
    Friend WithEvents Label2_69 As System.Windows.Forms.Label
    Friend WithEvents Label2_68 As System.Windows.Forms.Label
    Friend WithEvents Label2_67 As System.Windows.Forms.Label
    Friend WithEvents Label2_66 As System.Windows.Forms.Label
    Friend WithEvents Label2_65 As System.Windows.Forms.Label
    Friend WithEvents Label2_64 As System.Windows.Forms.Label
    Friend WithEvents Label2_63 As System.Windows.Forms.Label
    Friend WithEvents Label2_62 As System.Windows.Forms.Label
    Friend WithEvents Label2_61 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Label1 series covers Label1_70 down to Label1_41, 30 labels, so it starts higher than
    ''' Label2, which goes down to 33; renaming any of them breaks every reference to that field and
    ''' every Handles clause naming it.
    ''' </summary>
    Friend WithEvents Label1_70 As System.Windows.Forms.Label
    Friend WithEvents Label1_69 As System.Windows.Forms.Label
    Friend WithEvents Label1_68 As System.Windows.Forms.Label
    Friend WithEvents Label1_67 As System.Windows.Forms.Label
    Friend WithEvents Label1_66 As System.Windows.Forms.Label
    Friend WithEvents Label1_65 As System.Windows.Forms.Label
    Friend WithEvents Label1_64 As System.Windows.Forms.Label
    Friend WithEvents Label1_63 As System.Windows.Forms.Label
    Friend WithEvents Label1_62 As System.Windows.Forms.Label
    Friend WithEvents Label1_61 As System.Windows.Forms.Label
    Friend WithEvents Label2_60 As System.Windows.Forms.Label
    Friend WithEvents Label2_59 As System.Windows.Forms.Label
    Friend WithEvents Label2_58 As System.Windows.Forms.Label
    Friend WithEvents Label2_57 As System.Windows.Forms.Label
    Friend WithEvents Label2_56 As System.Windows.Forms.Label
    Friend WithEvents Label2_55 As System.Windows.Forms.Label
    Friend WithEvents Label2_54 As System.Windows.Forms.Label
    Friend WithEvents Label2_53 As System.Windows.Forms.Label
    Friend WithEvents Label2_52 As System.Windows.Forms.Label
    Friend WithEvents Label2_51 As System.Windows.Forms.Label
    Friend WithEvents Label1_60 As System.Windows.Forms.Label
    Friend WithEvents Label1_59 As System.Windows.Forms.Label
    Friend WithEvents Label1_58 As System.Windows.Forms.Label
    Friend WithEvents Label1_57 As System.Windows.Forms.Label
    Friend WithEvents Label1_56 As System.Windows.Forms.Label
    Friend WithEvents Label1_55 As System.Windows.Forms.Label
    Friend WithEvents Label1_54 As System.Windows.Forms.Label
    Friend WithEvents Label1_53 As System.Windows.Forms.Label
    Friend WithEvents Label1_52 As System.Windows.Forms.Label
    Friend WithEvents Label1_51 As System.Windows.Forms.Label
    Friend WithEvents Label2_50 As System.Windows.Forms.Label
    Friend WithEvents Label2_49 As System.Windows.Forms.Label
    Friend WithEvents Label2_48 As System.Windows.Forms.Label
    Friend WithEvents Label2_47 As System.Windows.Forms.Label
    Friend WithEvents Label2_46 As System.Windows.Forms.Label
    Friend WithEvents Label2_45 As System.Windows.Forms.Label
    Friend WithEvents Label2_44 As System.Windows.Forms.Label
    Friend WithEvents Label2_43 As System.Windows.Forms.Label
    Friend WithEvents Label2_42 As System.Windows.Forms.Label
    Friend WithEvents Label2_41 As System.Windows.Forms.Label
    Friend WithEvents Label1_50 As System.Windows.Forms.Label
    Friend WithEvents Label1_49 As System.Windows.Forms.Label
    Friend WithEvents Label1_48 As System.Windows.Forms.Label
    Friend WithEvents Label1_47 As System.Windows.Forms.Label
    Friend WithEvents Label1_46 As System.Windows.Forms.Label
    Friend WithEvents Label1_45 As System.Windows.Forms.Label
    Friend WithEvents Label1_44 As System.Windows.Forms.Label
    Friend WithEvents Label1_43 As System.Windows.Forms.Label
    Friend WithEvents Label1_42 As System.Windows.Forms.Label
    Friend WithEvents Label1_41 As System.Windows.Forms.Label
    Friend WithEvents Label2_40 As System.Windows.Forms.Label
    Friend WithEvents Label2_39 As System.Windows.Forms.Label
    Friend WithEvents Label2_38 As System.Windows.Forms.Label
    Friend WithEvents Label2_37 As System.Windows.Forms.Label
    Friend WithEvents Label2_36 As System.Windows.Forms.Label
    Friend WithEvents Label2_35 As System.Windows.Forms.Label
    Friend WithEvents Label2_34 As System.Windows.Forms.Label
    Friend WithEvents Label2_33 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Label5 series is split in two blocks, 39 down to 21 here and 20 down to 1 further on,
    ''' giving 39 labels numbered from 1 without gaps.
    ''' </summary>
    Friend WithEvents Label5_39 As System.Windows.Forms.Label
    Friend WithEvents Label5_38 As System.Windows.Forms.Label
    Friend WithEvents Label5_37 As System.Windows.Forms.Label
    Friend WithEvents Label5_36 As System.Windows.Forms.Label
    Friend WithEvents Label5_35 As System.Windows.Forms.Label
    Friend WithEvents Label5_34 As System.Windows.Forms.Label
    Friend WithEvents Label5_33 As System.Windows.Forms.Label
    Friend WithEvents Label5_32 As System.Windows.Forms.Label
    Friend WithEvents Label5_31 As System.Windows.Forms.Label
    Friend WithEvents Label5_30 As System.Windows.Forms.Label
    Friend WithEvents Label5_29 As System.Windows.Forms.Label
    Friend WithEvents Label5_28 As System.Windows.Forms.Label
    Friend WithEvents Label5_27 As System.Windows.Forms.Label
    Friend WithEvents Label5_26 As System.Windows.Forms.Label
    Friend WithEvents Label5_25 As System.Windows.Forms.Label
    Friend WithEvents Label5_24 As System.Windows.Forms.Label
    Friend WithEvents Label5_23 As System.Windows.Forms.Label
    Friend WithEvents Label5_22 As System.Windows.Forms.Label
    Friend WithEvents Label5_21 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Label6 series holds 20 labels, Label6_20 down to Label6_1, matching the count of the
    ''' lower Label5 block.
    ''' </summary>
    Friend WithEvents Label6_20 As System.Windows.Forms.Label
    Friend WithEvents Label6_19 As System.Windows.Forms.Label
    Friend WithEvents Label6_18 As System.Windows.Forms.Label
    Friend WithEvents Label6_17 As System.Windows.Forms.Label
    Friend WithEvents Label6_16 As System.Windows.Forms.Label
    Friend WithEvents Label6_15 As System.Windows.Forms.Label
    Friend WithEvents Label6_14 As System.Windows.Forms.Label
    Friend WithEvents Label6_13 As System.Windows.Forms.Label
    Friend WithEvents Label6_12 As System.Windows.Forms.Label
    Friend WithEvents Label6_11 As System.Windows.Forms.Label
    Friend WithEvents Label6_10 As System.Windows.Forms.Label
    Friend WithEvents Label6_9 As System.Windows.Forms.Label
    Friend WithEvents Label6_8 As System.Windows.Forms.Label
    Friend WithEvents Label6_7 As System.Windows.Forms.Label
    Friend WithEvents Label6_6 As System.Windows.Forms.Label
    Friend WithEvents Label6_5 As System.Windows.Forms.Label
    Friend WithEvents Label6_4 As System.Windows.Forms.Label
    Friend WithEvents Label6_3 As System.Windows.Forms.Label
    Friend WithEvents Label6_2 As System.Windows.Forms.Label
    Friend WithEvents Label6_1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Second Label5 block, covering numbers 20 to 1; together with the first block it fills 1 to
    ''' 39 once each, with no number declared twice.
    ''' </summary>
    Friend WithEvents Label5_20 As System.Windows.Forms.Label
    Friend WithEvents Label5_19 As System.Windows.Forms.Label
    Friend WithEvents Label5_18 As System.Windows.Forms.Label
    Friend WithEvents Label5_17 As System.Windows.Forms.Label
    Friend WithEvents Label5_16 As System.Windows.Forms.Label
    Friend WithEvents Label5_15 As System.Windows.Forms.Label
    Friend WithEvents Label5_14 As System.Windows.Forms.Label
    Friend WithEvents Label5_13 As System.Windows.Forms.Label
    Friend WithEvents Label5_12 As System.Windows.Forms.Label
    Friend WithEvents Label5_11 As System.Windows.Forms.Label
    Friend WithEvents Label5_10 As System.Windows.Forms.Label
    Friend WithEvents Label5_9 As System.Windows.Forms.Label
    Friend WithEvents Label5_8 As System.Windows.Forms.Label
    Friend WithEvents Label5_7 As System.Windows.Forms.Label
    Friend WithEvents Label5_6 As System.Windows.Forms.Label
    Friend WithEvents Label5_5 As System.Windows.Forms.Label
    Friend WithEvents Label5_4 As System.Windows.Forms.Label
    Friend WithEvents Label5_3 As System.Windows.Forms.Label
    Friend WithEvents Label5_2 As System.Windows.Forms.Label
    Friend WithEvents Label5_1 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' A class-level variable typed as Control can refer to any of the labels, group boxes or tab
    ''' controls above. Because it is a field and not a local, its value persists between method
    ''' calls until something reassigns it. Dim at class level gives it Private access, so only this
    ''' class can reach it.
    ''' </summary>
    Dim ctrl As Control
End Class
