' Declares the controls and state fields for a Windows Forms form whose behaviour lives in the
' other part of the partial class. Every control is a Friend WithEvents field, so code in the same
' assembly can reach it and event handlers in the other part can attach to it through Handles
' clauses. Option Explicit On makes the compiler reject any undeclared variable in this file.
' ListPar, OnInit and the Byte fields below are Private state that both parts share for the
' lifetime of the form.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSlaveFreddoA
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These labels are plain text controls. Because they are WithEvents fields, assigning a new
    ''' Label to one moves any Handles-bound handlers onto the new instance.
    ''' </summary>
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each ObsaRa.FullCtr is a control type from this project's own namespace. The fields are not
    ''' declared in numeric order, and that order has no effect: screen position and tab order come
    ''' from the properties set on each control, not from where its field is declared.
    ''' </summary>
    Friend WithEvents FullCtr20s As ObsaRa.FullCtr
    Friend WithEvents FullCtr21s As ObsaRa.FullCtr
    Friend WithEvents FullCtr22s As ObsaRa.FullCtr
    Friend WithEvents FullCtr23s As ObsaRa.FullCtr
    Friend WithEvents FullCtr24s As ObsaRa.FullCtr
    Friend WithEvents FullCtr25s As ObsaRa.FullCtr
    Friend WithEvents FullCtr26s As ObsaRa.FullCtr
    Friend WithEvents FullCtr27s As ObsaRa.FullCtr
    Friend WithEvents FullCtr28s As ObsaRa.FullCtr
    Friend WithEvents FullCtr29s As ObsaRa.FullCtr
    Friend WithEvents FullCtr19s As ObsaRa.FullCtr
    Friend WithEvents FullCtr18s As ObsaRa.FullCtr
    Friend WithEvents FullCtr17s As ObsaRa.FullCtr
    Friend WithEvents FullCtr16s As ObsaRa.FullCtr
    Friend WithEvents FullCtr15s As ObsaRa.FullCtr
    Friend WithEvents FullCtr14s As ObsaRa.FullCtr
    Friend WithEvents FullCtr13s As ObsaRa.FullCtr
    Friend WithEvents FullCtr12s As ObsaRa.FullCtr
    Friend WithEvents FullCtr11s As ObsaRa.FullCtr
    Friend WithEvents FullCtr10s As ObsaRa.FullCtr
    Friend WithEvents FullCtr40s As ObsaRa.FullCtr
    Friend WithEvents FullCtr41s As ObsaRa.FullCtr
    Friend WithEvents FullCtr42s As ObsaRa.FullCtr
    Friend WithEvents FullCtr43s As ObsaRa.FullCtr
    Friend WithEvents FullCtr44s As ObsaRa.FullCtr
    Friend WithEvents FullCtr45s As ObsaRa.FullCtr
    Friend WithEvents FullCtr46s As ObsaRa.FullCtr
    Friend WithEvents FullCtr47s As ObsaRa.FullCtr
    Friend WithEvents FullCtr48s As ObsaRa.FullCtr
    Friend WithEvents FullCtr49s As ObsaRa.FullCtr
    Friend WithEvents FullCtr30s As ObsaRa.FullCtr
    Friend WithEvents FullCtr31s As ObsaRa.FullCtr
    Friend WithEvents FullCtr32s As ObsaRa.FullCtr
    Friend WithEvents FullCtr33s As ObsaRa.FullCtr
    Friend WithEvents FullCtr34s As ObsaRa.FullCtr
    Friend WithEvents FullCtr35s As ObsaRa.FullCtr
    Friend WithEvents FullCtr36s As ObsaRa.FullCtr
    Friend WithEvents FullCtr37s As ObsaRa.FullCtr
    Friend WithEvents FullCtr38s As ObsaRa.FullCtr
    Friend WithEvents FullCtr39s As ObsaRa.FullCtr
    Friend WithEvents FullCtr60s As ObsaRa.FullCtr
    Friend WithEvents FullCtr61s As ObsaRa.FullCtr
    Friend WithEvents FullCtr62s As ObsaRa.FullCtr
    Friend WithEvents FullCtr63s As ObsaRa.FullCtr
    Friend WithEvents FullCtr64s As ObsaRa.FullCtr
    Friend WithEvents FullCtr65s As ObsaRa.FullCtr
    Friend WithEvents FullCtr66s As ObsaRa.FullCtr
    Friend WithEvents FullCtr67s As ObsaRa.FullCtr
    Friend WithEvents FullCtr68s As ObsaRa.FullCtr
    Friend WithEvents FullCtr69s As ObsaRa.FullCtr
    Friend WithEvents FullCtr50s As ObsaRa.FullCtr
    Friend WithEvents Label221 As System.Windows.Forms.Label
    ''' <summary>
    ''' The fields ending in E are a separate set from those ending in s. The suffix is part of the
    ''' name, so a Handles clause or any code that refers to one of them must use it exactly.
    ''' </summary>
    Friend WithEvents FullCtr74E As ObsaRa.FullCtr
    Friend WithEvents Label222 As System.Windows.Forms.Label
    Friend WithEvents FullCtr73E As ObsaRa.FullCtr
    Friend WithEvents Label223 As System.Windows.Forms.Label
    Friend WithEvents FullCtr72E As ObsaRa.FullCtr
    Friend WithEvents FullCtr71E As ObsaRa.FullCtr
    Friend WithEvents Label224 As System.Windows.Forms.Label
    Friend WithEvents FullCtr70E As ObsaRa.FullCtr
    Friend WithEvents Label226 As System.Windows.Forms.Label
    Friend WithEvents Label225 As System.Windows.Forms.Label
    Friend WithEvents FullCtr81s As ObsaRa.FullCtr
    Friend WithEvents FullCtr80s As ObsaRa.FullCtr
    ''' <summary>
    ''' FullCtr80 and FullCtr80s, like FullCtr81 and FullCtr81s, are separate controls whose names
    ''' differ only by the trailing s, so a rename or search must keep each pair apart.
    ''' </summary>
    Friend WithEvents FullCtr80 As ObsaRa.FullCtr
    Friend WithEvents Label227 As System.Windows.Forms.Label
    Friend WithEvents FullCtr81 As ObsaRa.FullCtr
    Friend WithEvents Label228 As System.Windows.Forms.Label
    ''' <summary>
    ''' Windows Forms lets only one radio button be checked among those that share a parent
    ''' container, so whichever of RadioButton4 to RadioButton7 sit inside GroupBox8 act as a single
    ''' exclusive choice.
    ''' </summary>
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Unlike the radio buttons, each check box keeps its own checked state, independent of the
    ''' others.
    ''' </summary>
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents Label229 As System.Windows.Forms.Label
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Label230 As System.Windows.Forms.Label
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents FullCtr82 As ObsaRa.FullCtr
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents FullCtr83 As ObsaRa.FullCtr
    Friend WithEvents Label232 As System.Windows.Forms.Label

    ''' <summary>
    ''' The class-level Dim makes this field Private and shared by both parts of the partial class.
    ''' It is made with the form, so makeList can fill it at Load. As a non-generic ArrayList it
    ''' holds Object items, so each read needs a cast back to the stored type.
    ''' </summary>
    Dim ListPar As New System.Collections.ArrayList
    ''' <summary>
    ''' This starts as True, so the values shown at the first read are not written back.
    ''' </summary>
    Dim OnInit As Boolean = True
    ''' <summary>
    ''' As Byte fields these hold 0 to 255 and start at 0 when the form is created, so code that
    ''' reads them before they are assigned sees 0 rather than an unset value.
    ''' </summary>
    Dim TipoFrigo As Byte
    Dim TipoVista As Byte

    ''' <summary>
    ''' The four abi fields are also Private Byte values that start at 0. Because they are separate
    ''' fields rather than an array, each one must be read or set by name.
    ''' </summary>
    Dim abi1 As Byte
    Dim abi2 As Byte
    Dim abi3 As Byte
    Dim abi4 As Byte
End Class
