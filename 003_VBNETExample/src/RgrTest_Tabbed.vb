' Declares the designer-generated part of a Windows Forms class: two timers, five labels, the
' format and message string constants, and class-level fields for the current sensor's address,
' index, serial number, model, connection type, option states and option dates. These fields live
' at class level, so any method of the partial class can read or change them between calls.
Imports System.Text

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RgrTest_Tabbed
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods bind to these timers' events through Handles clauses.
    ''' </summary>
    Friend WithEvents tmrCW As System.Windows.Forms.Timer
    Friend WithEvents tmrPulse As System.Windows.Forms.Timer
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

#Region "Class Members"

#Region "Constants"

    ''' <summary>
    ''' Shows at least one and at most four decimals: 2 becomes "2.0" and 3.14159 becomes "3.1416".
    ''' </summary>
    Const DFLT_1_NUM_FMT As String = "###0.0###"

    ''' <summary>
    ''' Always shows exactly three decimals: 2.5 becomes "2.500" and 0.12345 becomes "0.123".
    ''' </summary>
    Const DFLT_2_NUM_FMT As String = "###0.000"

    'Don't use as a return value from a call.  This is just a generic value that is not
    'in the set.
    Const INVALID_RTN_VAL As Integer = 0

    Const MSG_PLEASE_WAIT As String = "...please wait..."

    Const MSG_OPT_ON As String = "On"
    Const MSG_OPT_OFF As String = "Off"

    Const MSG_TRUE As String = "True"
    Const MSG_FALSE As String = "False"

    Const MSG_ERROR As String = "Error"
    Const MSG_INIT_ERROR As String = "Error: Initialize sensor"
    Const MSG_TAKE_TRACE_ERROR As String = "Error: Take trace"
    Const MSG_SUCCESS As String = "Success"
    Const MSG_FAILURE As String = "Failure"
    Const MSG_YES As String = "Yes"
    Const MSG_NO As String = "No"
    Const MSG_CANCELLED As String = "Cancelled"

    Const MSG_SENSOR_TRYING_TO_INITALIZE As String = "...trying to initialize..."
    Const MSG_SENSOR_IS_NOT_CONNECTED As String = "Sensor is not connected"
    Const MSG_SENSOR_FAILED_TO_INITIALIZE As String = "Sensor failed to initilize"

#End Region

#Region "Members"

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned.
    ''' </summary>
    Dim sensDesc() As LB2_Declarations.SDByte

    Dim currAddr As Integer
    Dim currIdx As Integer
    Dim currSN As String

    Dim currMN As LB2_Declarations.MODEL_NUMBER
    Dim currConnType As LB2_Declarations.CONN_TYPES

    'The state of the current sensors trigger option
    Dim currTriggerOpt As LB2_Declarations.FEATURE_STATE
    Dim currRecorderOutOpt As LB2_Declarations.FEATURE_STATE
    Dim currCalAndWtyOpt As LB2_Declarations.FEATURE_STATE
    Dim currFilterOpt As LB2_Declarations.FEATURE_STATE
    Dim currWtyExpDate As OPTION_DATE
    Dim currCalExpDate As OPTION_DATE
    Dim currCalDueDate As OPTION_DATE
    ''' <summary>
    ''' Stays Nothing until a StringBuilder instance is created and assigned.
    ''' </summary>
    Private sbCopyString As StringBuilder

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned.
    ''' </summary>
    Dim tr() As Double

#End Region

#End Region

End Class
