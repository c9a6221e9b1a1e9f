<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmProvaS1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The field is typed as the IContainer interface, so only IComponent instances can be added to
    ''' it. Nothing in it is a child control of the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "INIZIO CONTROLLI"
    ''' <summary>
    ''' Each label is declared WithEvents, so a method in this class can bind to its events with a
    ''' Handles clause. Assigning a new Label to the field moves those handlers to the new instance.
    ''' Every field stays Nothing until something assigns it.
    ''' </summary>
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

#Region " FINE CONTROLLI"

    ''' <summary>
    ''' Unlike the labels, this field is not WithEvents, so no Handles clause can target it. Its
    ''' type is the base Control class, so it can hold any control, including any of the labels
    ''' above.
    ''' </summary>
    Private ctrl As System.Windows.Forms.Control

#End Region

End Class
