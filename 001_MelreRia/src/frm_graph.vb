' Declares the per-instance state of a Windows Forms form, with no methods. Designer controls are
' held in WithEvents fields so that Handles clauses can bind event handlers to them. Form-level
' fields hold drag positions, a selected Shape, a DataTable paired with an OleDbCommandBuilder,
' twenty-four public PictureBox anchor slots and several flags. Every field starts at its type's
' default until other members of the partial class assign it.
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Rebar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.StartPanel
Imports System.Data.OleDb
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_graph
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control instance moves any
    ''' Handles-clause handlers from the old instance to the new one. Friend access lets other code
    ''' in the same assembly read or replace them.
    ''' </summary>
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Btn_Show4Sides4 As System.Windows.Forms.Button
    Friend WithEvents TBWestLen4 As System.Windows.Forms.TextBox
    Friend WithEvents TBSouthLen4 As System.Windows.Forms.TextBox
    Friend WithEvents TBEastLen4 As System.Windows.Forms.TextBox
    Friend WithEvents TBNorthLen4 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents txt_AllGatNo As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txt_AllCrops As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Btn_LineV As System.Windows.Forms.Button
    Friend WithEvents Btn_LineH As System.Windows.Forms.Button
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents btn_textType As System.Windows.Forms.Button
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents txt_rekhansh As System.Windows.Forms.TextBox
    Friend WithEvents btn_rekhansh As System.Windows.Forms.Button
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txt_akshansh As System.Windows.Forms.TextBox
    Friend WithEvents btn_akshansh As System.Windows.Forms.Button
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents SplitNorth1 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitSouth1 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitEast1 As System.Windows.Forms.CheckBox
    Friend WithEvents SplitWest1 As System.Windows.Forms.CheckBox
    Friend WithEvents PicSplitAnchor As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Dishabadal As System.Windows.Forms.Button

    ''' <summary>
    ''' A class-level Dim is Private, so this reference is visible only inside the form. It stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim mdiForm As MDIParent1

    ''' <summary>
    ''' This field is a reference that starts as Nothing, so code that reads it before anything is
    ''' selected must allow for the unset case.
    ''' </summary>
    Dim selectedShape As Shape

    ''' <summary>
    ''' Point is a structure, so this field starts at (0, 0) rather than Nothing, and assigning it
    ''' copies the X and Y values.
    ''' </summary>
    Private dragOffset As Point

    Dim dragStartPoint As Point

    ''' <summary>
    ''' Because Point is a value type, these fields keep their own copies of whatever points are
    ''' stored in them, and later changes to the source points do not alter them.
    ''' </summary>
    Dim originalStart As Point
    Dim originalEnd As Point


    ''' <summary>
    ''' A DataTable holds its rows in memory. An OleDbCommandBuilder creates INSERT, UPDATE and
    ''' DELETE commands for an OleDbDataAdapter from that adapter's single-table SELECT. Its
    ''' generated update and delete commands need the selected columns to include a primary key or
    ''' unique column.
    ''' </summary>
    Dim table_Irrig As DataTable
    Dim builderIrrig As OleDb.OleDbCommandBuilder

    ''' <summary>
    ''' These four PictureBox references start as Nothing and point to no control until they are
    ''' assigned.
    ''' </summary>
    Dim leftAnchor As PictureBox
    Dim rightAnchor As PictureBox
    Dim topAnchor As PictureBox
    Dim bottomAnchor As PictureBox

    ''' <summary>
    ''' The String field starts as Nothing, not as an empty string. The Boolean fields start as
    ''' False.
    ''' </summary>
    Dim cmnd As String
    Dim showngraph As Boolean
    Dim clicktoshowgraph As Boolean
    Dim drawinggraph As Boolean


    ''' <summary>
    ''' Unlike the Dim fields, these are Public and reachable from outside the form. There are four
    ''' groups of six, twenty-four slots in all, and each one is Nothing until it is set.
    ''' </summary>
    Public firstAnchor1 As PictureBox
    Public firstAnchor2 As PictureBox
    Public firstAnchor3 As PictureBox
    Public firstAnchor4 As PictureBox
    Public firstAnchor5 As PictureBox

    Public firstAnchor6 As PictureBox

    Public secondAnchor1 As PictureBox
    Public secondAnchor2 As PictureBox
    Public secondAnchor3 As PictureBox
    Public secondAnchor4 As PictureBox
    Public secondAnchor5 As PictureBox

    Public secondAnchor6 As PictureBox

    Public thirdAnchor1 As PictureBox
    Public thirdAnchor2 As PictureBox
    Public thirdAnchor3 As PictureBox
    Public thirdAnchor4 As PictureBox
    Public thirdAnchor5 As PictureBox

    Public thirdAnchor6 As PictureBox

    Public fourthAnchor1 As PictureBox
    Public fourthAnchor2 As PictureBox
    Public fourthAnchor3 As PictureBox
    Public fourthAnchor4 As PictureBox
    Public fourthAnchor5 As PictureBox
    Public fourthAnchor6 As PictureBox


    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Dim fixPlot As Boolean
    Dim typetextongraph As Boolean

    ''' <summary>
    ''' The Integer field starts at 0, and the Boolean field starts as False.
    ''' </summary>
    Dim currntcontrolinserted As Integer
    Dim hidegraphpaper As Boolean

End Class
