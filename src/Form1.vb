' Declares the controls and working fields of the Form1 window: spin boxes, labels, group boxes,
' check boxes and a picture box, each held in a Friend WithEvents field, followed by private
' counters, buffers, sizes and a status byte, and one Public byte. The DesignerGenerated attribute
' marks the class as one the Windows Forms designer manages. Nothing here runs; the fields only
' hold control references and numbers for Form1's methods to read and write. Controls are reached
' by field name, so numbered names such as NumericUpDown489 or Ign2Tps3Rpm7 are the only link
' between a field and the value it stands for.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form1 is Partial, so these declarations merge with every other Partial Form1 in DalveLin
    ''' into one class. A name declared here cannot be declared again in another part. Components
    ''' added to this container are disposed together with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, and WithEvents lets
    ''' methods attach to its events through a Handles clause. Assigning a different NumericUpDown
    ''' to one of these fields moves those Handles handlers to the new control, and assigning
    ''' Nothing detaches them. A NumericUpDown keeps Value as a Decimal between Minimum and Maximum,
    ''' and setting Value outside that range throws ArgumentOutOfRangeException rather than clamping
    ''' it.
    ''' </summary>
    Friend WithEvents NumericUpDown489 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown490 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown491 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown492 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown493 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown494 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown495 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' A Label field holds only the Label object. Its Text is not bound to any neighbouring
    ''' NumericUpDown, so changing a spin box value leaves the label unchanged unless code sets
    ''' Text.
    ''' </summary>
    Friend WithEvents Label279 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown496 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown497 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown498 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown499 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown500 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown501 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown502 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown503 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown504 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label280 As System.Windows.Forms.Label
    Friend WithEvents Label281 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown505 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown506 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown507 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown508 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown509 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown510 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown511 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown512 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label282 As System.Windows.Forms.Label
    Friend WithEvents Label283 As System.Windows.Forms.Label
    Friend WithEvents Label284 As System.Windows.Forms.Label
    Friend WithEvents Label285 As System.Windows.Forms.Label
    Friend WithEvents Label286 As System.Windows.Forms.Label
    Friend WithEvents Label287 As System.Windows.Forms.Label
    Friend WithEvents Label288 As System.Windows.Forms.Label
    Friend WithEvents Label289 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox owns the controls in its Controls collection, so disposing it disposes them as
    ''' well. Its Enabled and Visible settings also govern every child shown inside it. Which
    ''' controls sit inside GroupBox23 is not decided by where the fields appear in this list.
    ''' </summary>
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label290 As System.Windows.Forms.Label
    Friend WithEvents Label291 As System.Windows.Forms.Label
    Friend WithEvents Label292 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown513 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown514 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown515 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown516 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown517 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown518 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown519 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label293 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown520 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown521 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown522 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown523 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown524 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown525 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown526 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown527 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label294 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown528 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown529 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown530 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown531 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown532 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown533 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown534 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown535 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown536 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Label296 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown537 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown538 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown539 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown540 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown541 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown542 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown543 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown544 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label297 As System.Windows.Forms.Label
    Friend WithEvents Label298 As System.Windows.Forms.Label
    Friend WithEvents Label299 As System.Windows.Forms.Label
    Friend WithEvents Label300 As System.Windows.Forms.Label
    Friend WithEvents Label301 As System.Windows.Forms.Label
    ''' <summary>
    ''' The Ign1Tps1 fields here run in descending order, Angle8 down to Angle2 and then Rpm12 down
    ''' to Rpm9. Declaration order sets neither tab order, which follows TabIndex, nor screen
    ''' position, which follows Location, so reordering these lines changes nothing at run time.
    ''' </summary>
    Friend WithEvents Ign1Tps1Angle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Angle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' GroupBoxIgn2Tps3 and the Ign2Tps3 spin boxes after it share a name prefix, and the fields
    ''' run Rpm1 to Rpm12 and Angle1 to Angle12. Any pairing of an Rpm box with an Angle box rests
    ''' only on that matching number. Code that walks both runs needs the same index for each, since
    ''' an index off by one would set Rpm5 against Angle6.
    ''' </summary>
    Friend WithEvents GroupBoxIgn2Tps3 As System.Windows.Forms.GroupBox
    Friend WithEvents Ign2Tps3Angle12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Rpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ign2Tps3Rpm1 and Ign2Tps3Angle1 are declared apart from their numbered siblings. This has no
    ''' effect, because fields are found by name and not by position in this list.
    ''' </summary>
    Friend WithEvents Ign2Tps3Rpm1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps3Angle1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each NumericUpDown keeps its own Minimum, Maximum, Increment and DecimalPlaces. Two boxes
    ''' with the same suffix in GroupBoxIgn2Tps2 and GroupBoxIgn2Tps3 can therefore accept different
    ''' ranges, and nothing in these declarations makes them match.
    ''' </summary>
    Friend WithEvents GroupBoxIgn2Tps2 As System.Windows.Forms.GroupBox
    Friend WithEvents Ign2Tps2Angle12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Angle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm12 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm11 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm10 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign2Tps2Rpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label56 As System.Windows.Forms.Label
    ''' <summary>
    ''' From Ign1Tps1Angle17 down to Ign1Tps1Angle13, each index declares an Angle box, an Rpm box
    ''' and a Label together, three fields per step. Only the names group them. The Label's Text is
    ''' bound to neither box.
    ''' </summary>
    Friend WithEvents Ign1Tps1Angle17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm17 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Ign1Tps1Angle16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm16 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Ign1Tps1Angle15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm15 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Ign1Tps1Angle14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm14 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Ign1Tps1Angle13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Ign1Tps1Rpm13 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label79 As System.Windows.Forms.Label
    ''' <summary>
    ''' SolAngle1 to SolAngle8 and SolRpm1 to SolRpm8 form two runs of eight with matching suffixes.
    ''' Where a NumericUpDown Decimal Value is stored in a Byte with CByte, halves round to even, so
    ''' 2.5 gives 2 and 3.5 gives 4. Any value above 255 or below 0 throws OverflowException, so a
    ''' box range wider than 0 to 255 matters to any code that stores its value in a Byte.
    ''' </summary>
    Friend WithEvents SolAngle8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm6 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label190 As System.Windows.Forms.Label
    Friend WithEvents SolRpm1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolAngle1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents SolRpm8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label195 As System.Windows.Forms.Label
    Friend WithEvents Label196 As System.Windows.Forms.Label
    Friend WithEvents Label197 As System.Windows.Forms.Label
    Friend WithEvents Label198 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerJetOnTps, PowerJetOffTps, PowerJetOnRpm and PowerJetOffRpm are four independent spin
    ''' boxes. No declaration relates an On value to its Off value. The controls accept an On
    ''' setting above, below or equal to the Off setting, so any ordering between the two has to
    ''' come from code that reads them.
    ''' </summary>
    Friend WithEvents PowerJetOffTps As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents PowerJetOnTps As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents PowerJetOffRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents PowerJetOnRpm As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label168 As System.Windows.Forms.Label
    ''' <summary>
    ''' SolenoidOutput, SolOutputType, GroupBoxPowerJet and GroupBoxDutySol are containers. Setting
    ''' Enabled to False on one disables every child inside it, so a single assignment can grey out
    ''' a whole block of PowerJet or duty solenoid settings.
    ''' </summary>
    Friend WithEvents SolenoidOutput As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These are plain CheckBoxes, so the controls let both be checked or both be cleared at once.
    ''' Any either-or rule between PowerJetEnable and DutySolenoidEnable has to come from code.
    ''' </summary>
    Friend WithEvents PowerJetEnable As System.Windows.Forms.CheckBox
    Friend WithEvents DutySolenoidEnable As System.Windows.Forms.CheckBox
    Friend WithEvents SolOutputType As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxPowerJet As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDutySol As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' DynamicTps is a CheckBox whose Checked is True or False. If ThreeState is turned on,
    ''' CheckState can also be Indeterminate, and Checked then reads True, so code that tests only
    ''' Checked cannot tell Checked from Indeterminate.
    ''' </summary>
    Friend WithEvents DynamicTps As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' PictureBox1 shows whatever Image is assigned to it. SizeMode decides whether that image is
    ''' clipped, stretched, zoomed or centred inside the box's bounds.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' This is Nothing until assigned. String members called on it before a file name has been
    ''' stored throw NullReferenceException.
    ''' </summary>
    Dim strFilename As String
    ''' <summary>
    ''' UInteger is unsigned 32-bit, 0 to 4294967295. A subtraction that would go below zero throws
    ''' OverflowException under default checking, and so does converting a negative Integer to it.
    ''' For example, 3 - 5 on UIntegers throws rather than giving 4294967294.
    ''' </summary>
    Dim data As UInteger
    ''' <summary>
    ''' Dim at class level declares a Private field, so bW, like data, is reachable only from
    ''' Form1's own code and starts at 0. It has the same unsigned range and the same subtraction
    ''' and conversion limits as data.
    ''' </summary>
    Dim bW As UInteger
    ''' <summary>
    ''' A Byte holds 0 to 255. With Visual Basic's default integer overflow checking, adding 1 to
    ''' 255 throws OverflowException instead of wrapping to 0.
    ''' </summary>
    Dim cnt As Byte

    ''' <summary>
    ''' This is Nothing until an array is assigned, so reading Length or an element before then
    ''' throws NullReferenceException. Its Length is separate from rxSize; the declarations do not
    ''' keep the two equal.
    ''' </summary>
    Dim rxData As Byte()

    ''' <summary>
    ''' These are unsigned, so a size can be zero but never negative. Converting a negative count
    ''' into either one throws OverflowException.
    ''' </summary>
    Dim rxSize As UInteger
    Dim txSize As UInteger
    ''' <summary>
    ''' As a Byte this holds only 0 to 255. Converting a wider status value that falls outside that
    ''' range throws OverflowException.
    ''' </summary>
    Dim ftStatus As Byte
    ''' <summary>
    ''' This is the only Public field here. Code outside this assembly that holds a reference to the
    ''' form can read or change it, so its value can change without any Form1 method running. As a
    ''' Byte it is limited to 0 to 255.
    ''' </summary>
    Public CalibrateGear As Byte
    ''' <summary>
    ''' The Byte limit from cnt applies here too. After 255 increments without a reset, the next
    ''' increment throws under default overflow checking.
    ''' </summary>
    Dim ConnectTimerCnt As Byte
End Class
