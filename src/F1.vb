' Declares the controls of a Windows Forms window (labels, a button, grid columns, a group box and
' four check boxes), along with public counters, byte-sized limits and numeric arrays that other
' parts of the partial class F1 can read and write. Every field here starts at its type's default
' value until other code assigns it.
Option Explicit On

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This container has no initializer, so it is Nothing until it is assigned.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets methods with a Handles clause subscribe to each control's events, and
    ''' assigning a new object to one of these fields moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents P1_Manual2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents P1_B13 As System.Windows.Forms.Button
    ''' <summary>
    ''' These column objects appear in a grid only after they are added to a DataGridView's Columns
    ''' collection.
    ''' </summary>
    Friend WithEvents p1c1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1_CRANK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1_CLV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1c2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1R17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1r7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents p1item15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P1_GR28 As System.Windows.Forms.GroupBox
    Friend WithEvents P1_CB14 As System.Windows.Forms.CheckBox
    Friend WithEvents P1_CB13 As System.Windows.Forms.CheckBox
    Friend WithEvents P1_CB12 As System.Windows.Forms.CheckBox
    Friend WithEvents P1_CB11 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' The single As Integer applies to all four names, so each is an Integer that starts at 0.
    ''' </summary>
    Public AddPoint_R, AddPoint_A, AddPoint_F, AddPoint_P As Integer


    Public x, y, z As Integer
    ''' <summary>
    ''' A Byte holds 0 to 255, and with VB's default overflow checking, storing 256 or -1 here
    ''' throws OverflowException instead of wrapping.
    ''' </summary>
    Public max_hour, max_Lv As Byte


    ''' <summary>
    ''' These are also Byte, so the same 0 to 255 range and overflow behaviour apply to both.
    ''' </summary>
    Public tm, 행 As Byte

    ''' <summary>
    ''' These three arrays have the bounds that their users index: P5_T0(1), P5_T1(5) and P5_T2(5).
    ''' P5_T0 holds Integer, so an integer division (\) by zero throws DivideByZeroException, and a
    ''' result past 2,147,483,647 overflows.
    ''' </summary>
    Public P5_T0(1) As Integer
    ''' <summary>
    ''' A VB array bound is the upper index, so P5_T1 and P5_T2 each hold six Doubles (indexes 0 to
    ''' 5) and P5_T0 holds two Integers. Unlike with P5_T0, dividing one of these Doubles by zero
    ''' gives Infinity or NaN instead of throwing.
    ''' </summary>
    Public P5_T1(5) As Double
    Public P5_T2(5) As Double

    ''' <summary>
    ''' Type_Doll has no initializer, so it is Nothing until code in F1 assigns it, and calling a
    ''' String method on it before then throws NullReferenceException.
    ''' </summary>
    Private Type_Doll As String


End Class
