Imports System.Media

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents CB09 As System.Windows.Forms.ComboBox
    Friend WithEvents LB10 As System.Windows.Forms.Label
    Friend WithEvents CB10 As System.Windows.Forms.ComboBox
    Friend WithEvents LB11 As System.Windows.Forms.Label
    Friend WithEvents CB11 As System.Windows.Forms.ComboBox
    Friend WithEvents LB12 As System.Windows.Forms.Label
    Friend WithEvents CB12 As System.Windows.Forms.ComboBox
    Friend WithEvents LB13 As System.Windows.Forms.Label
    Friend WithEvents CB13 As System.Windows.Forms.ComboBox
    Friend WithEvents LB14 As System.Windows.Forms.Label
    Friend WithEvents CB14 As System.Windows.Forms.ComboBox
    Friend WithEvents LB15 As System.Windows.Forms.Label
    Friend WithEvents CB15 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Cart As System.Windows.Forms.Panel
    Friend WithEvents BtnCart As System.Windows.Forms.Button
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Buy_Cost As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents pre As System.Windows.Forms.Button
    Friend WithEvents nex As System.Windows.Forms.Button
    Friend WithEvents L_UV As System.Windows.Forms.Label

    ''' <summary>
    ''' These public fields keep their values between uses, because they belong to the form and not
    ''' to one call. Each decode has to assign every field it reads, or values from the previous
    ''' picture carry over.
    ''' </summary>
    Public HEADER As ChunkHeader
    Public BMHD As BMHDChunk
    Public CMAP As CMAPChunk
    Public OPalette() As rgb
    Public BODY As BODYChunk
    ''' <summary>
    ''' These are signed bytes from -128 to 127, unlike imgm, which is Byte. A raw value of 255 held
    ''' here reads as -1. CByte on a negative SByte throws OverflowException, so widen the value and
    ''' mask it with And &amp;HFF before treating it as unsigned.
    ''' </summary>
    Public bd() As SByte
    ''' <summary>
    ''' Byte elements range from 0 to 255. The array is Nothing until allocated, so its length has
    ''' to be set before any element is written.
    ''' </summary>
    Public imgm() As Byte
    Public ckpt As Integer
    ''' <summary>
    ''' This starts as False and stays so until code assigns it. A True left over from an earlier
    ''' pass persists unless it is reset.
    ''' </summary>
    Public erflg As Boolean
    ''' <summary>
    ''' A Bitmap holds unmanaged GDI+ memory until it is disposed. A Bitmap still shown in a
    ''' PictureBox must not be disposed while it is displayed, or painting fails.
    ''' </summary>
    Public bm As Bitmap
    Public _tabPageManager As TabPageManager
    ''' <summary>
    ''' These arrays are Nothing until something allocates them with ReDim or an assignment. Reading
    ''' an element, UBound or Length before then throws NullReferenceException. ReDim without
    ''' Preserve discards the existing entries.
    ''' </summary>
    Public Unit() As UNIT_FIELD
    Public Weapon() As WEAPON_FIELD
    Public Formation() As FORMATION_FIELD
    ''' <summary>
    ''' Both strings are Nothing until assigned. Calling a member such as Length or Trim on them
    ''' before then throws NullReferenceException.
    ''' </summary>
    Public Instpath As String
    Public targetOob As String
    ''' <summary>
    ''' A Boolean field starts as False, so the form begins outside buyer mode unless other code
    ''' sets it.
    ''' </summary>
    Public BuyerMode As Boolean
    ''' <summary>
    ''' Both are UShort, so they hold 0 to 65535. VB checks integer overflow by default, so
    ''' assigning a result outside that range throws OverflowException. For example, 0 - 1 is
    ''' computed as Integer -1 and throws when stored back.
    ''' </summary>
    Public unum As UShort
    Public fnum As UShort
    ''' <summary>
    ''' These private arrays start as Nothing. Indexing them before they are filled throws
    ''' NullReferenceException. An element that was never set is Nothing even after the array
    ''' exists.
    ''' </summary>
    Private Txt_cost() As TextBox
    Private Txt_type() As TextBox
    Private Txt_name() As TextBox
    Private Txt_no() As TextBox
    ''' <summary>
    ''' These arrays are Public, so code outside the form can replace or resize them. Each is
    ''' Nothing until assigned, and indexing past its upper bound throws IndexOutOfRangeException.
    ''' </summary>
    Public LB_Utable() As Label
    Public CB_Utable() As ComboBox
    ''' <summary>
    ''' TreeNode arrays start as Nothing. A node can belong to only one tree or parent at a time, so
    ''' adding a node that already has a parent throws ArgumentException.
    ''' </summary>
    Private Cnode() As TreeNode
    Private GCnode() As TreeNode
    Private GGCnode() As TreeNode
    ''' <summary>
    ''' A Boolean field starts as False until code assigns it.
    ''' </summary>
    Private Col_exp_flag As Boolean
    ''' <summary>
    ''' A Boolean array element defaults to False once the array is allocated. A String array
    ''' element defaults to Nothing, not to an empty string.
    ''' </summary>
    Public UClassTable() As Boolean
    Public DefaultTable() As String
    ''' <summary>
    ''' ArrayList stores every element as Object. A value type such as a number is boxed going in
    ''' and must be converted coming out. An index below 0, or at or beyond Count, throws
    ''' ArgumentOutOfRangeException. All three lists are Nothing until created with New.
    ''' </summary>
    Public CostAr As ArrayList
    Public ArtAr As ArrayList
    Public UVar As ArrayList
    ''' <summary>
    ''' This is a plain Integer with no bounds of its own. Used as an index into an ArrayList or
    ''' array, it must stay between 0 and one less than the item count, or the access throws.
    ''' </summary>
    Public UVindex As Integer
    ''' <summary>
    ''' Byte holds only 0 to 255. Storing 256 or more, or anything below 0, throws OverflowException
    ''' under the default overflow checking, not a wrapped value.
    ''' </summary>
    Public BaseExp As Byte

    ' Declare WinAPI PlaySound Function
    Private Declare Auto Function PlaySound Lib "winmm.dll" ( _
        ByVal pszSound As String, _
        ByVal hmod As IntPtr, _
        ByVal fdwSound As PlaySoundFlags) As Boolean

End Class
