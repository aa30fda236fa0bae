' Builds the main application window as a Windows Forms form that also implements
' VentsimUI.IMainForm, and declares the menus, timers, dialogs, ribbon items and docking
' components it works with. InitializeComponent creates only the status strip and its statuspos
' label, fixes the strip at 1024 by 22, sets a 1024 by 768 client area and adds the strip to the
' form's controls. Layout is suspended on the strip and then the form before any change and
' resumed afterwards, so setup costs one layout pass rather than one per assignment. The private
' fields at the end hold window geometry, docking state and helper views.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class frmMainForm
    Inherits System.Windows.Forms.Form
    Implements VentsimUI.IMainForm

    ''' <summary>
    ''' Typed through the IContainer interface. InitializeComponent never assigns it, so after that
    ''' method runs it is still Nothing, and any code that enumerates or disposes through it needs a
    ''' Nothing check first.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.statuspos = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statuspos})
        Me.StatusStrip.AutoSize = False
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1024, 22)
        '
        'statuspos
        '
        Me.statuspos.Name = "statuspos"
        '
        'frmMainForm
        '
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.StatusStrip)
        Me.Name = "frmMainForm"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Being declared WithEvents lets methods attach to this item's events with Handles clauses. VB
    ''' moves those handlers whenever the field is reassigned, so swapping in a new item instance
    ''' keeps the handlers attached to the new instance, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator only draws a dividing line between neighbouring items in its menu. It carries no
    ''' command, so its WithEvents declaration matters only if a handler is written against it.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handler and those of the other timers below may touch controls directly. A slow Tick handler
    ''' freezes the window until it returns.
    ''' </summary>
    Friend WithEvents TimerSimulationUpdater As System.Windows.Forms.Timer
    ''' <summary>
    ''' One ToolTip component can serve any number of controls. Each text is registered against a
    ''' control with SetToolTip rather than stored on the control itself.
    ''' </summary>
    Friend WithEvents ToolTipShow As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' A ContextMenuStrip appears only when shown, either through a control's ContextMenuStrip
    ''' property or an explicit Show call. Its items can raise Click only while it is open.
    ''' </summary>
    Friend WithEvents ToolAddOptionMenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Menu items raise Click when chosen. With CheckOnClick set, each click also toggles Checked,
    ''' so handlers that read Checked see the new state.
    ''' </summary>
    Friend WithEvents ToolGradient As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFreeXYZ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BuildVentDuctToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolDrawRamp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepRollback As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolConvert As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConvertAny As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Like the other ContextMenuStrip fields, this menu groups its option items; the items
    ''' themselves are declared as separate fields rather than looked up by name.
    ''' </summary>
    Friend WithEvents ToolDeleteOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolDeleteAirway As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteAirOutside As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolDeleteRefOutside As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' InitializeComponent fills this strip with statuspos and sets AutoSize to False, so the strip
    ''' keeps its given 1024 by 22 size. With AutoSize True it would instead size itself to its
    ''' items' preferred height.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' Status labels are ToolStripItems, not controls. They appear only once added to a strip's
    ''' Items collection, as statuspos is through AddRange in InitializeComponent.
    ''' </summary>
    Friend WithEvents statusElevation As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusLevel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL0 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents PL4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatOther As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LblStatusSimType As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The one label InitializeComponent adds to StatusStrip. Only its Name is set there, so it
    ''' starts with no Text assigned and default sizing, and code that writes to it must first have
    ''' run InitializeComponent or the field is Nothing.
    ''' </summary>
    Friend WithEvents statuspos As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolContamOptionMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuContamSpread As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamReverse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamSource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearContaminantsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A PrintPreviewDialog renders whatever PrintDocument is assigned to its Document property.
    ''' The page count and content come entirely from that document's PrintPage handling.
    ''' </summary>
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents ToolPlayOptionsMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents X1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents X10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents STOPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Interval is in milliseconds, and Tick fires only while Enabled is True. Ticks arrive one at
    ''' a time through the message queue, so a handler that outlasts Interval is never re-entered by
    ''' the same timer.
    ''' </summary>
    Friend WithEvents TimerSensorUpdater As System.Windows.Forms.Timer
    Friend WithEvents USBTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerHighlightFlash As System.Windows.Forms.Timer
    Friend WithEvents ZoomTimer As System.Windows.Forms.Timer
    Friend WithEvents TimerAutoSim As System.Windows.Forms.Timer
    ''' <summary>
    ''' A PageSetupDialog edits the Document, PageSettings or PrinterSettings assigned to it.
    ''' Showing it with all three unset raises an ArgumentException.
    ''' </summary>
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents TimerMouseClick As System.Windows.Forms.Timer
    Friend WithEvents TimerAutoSave As System.Windows.Forms.Timer
    ''' <summary>
    ''' Holds the move-related option items declared just below, so their handlers can tell which
    ''' variant was chosen by which field raised Click.
    ''' </summary>
    Friend WithEvents ToolMoveOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolMoveAirways As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolMoveReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMoveReferenceRotate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuLock As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuLockTarget As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuSelectTransparency As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuReferences As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuVertical As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuIntercept As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuDynaSmokeRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaGasRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaHeatRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimStatus2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuDynaReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents statusAirwayCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents mnuFireOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuVentFireRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVentFireMultiSimRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVentFireOptions As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListEvents As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuResetEvents3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFinancialOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuFinancialQuick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFinancialSelection As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFinancialGlobal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaAir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaContam As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaDPM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaGas As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaHeat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVentFireExplosion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SmoothEventDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Declared as a plain forms Timer like the others, so any delay it applies runs on the UI
    ''' thread and restarts only when its Enabled state is toggled.
    ''' </summary>
    Friend WithEvents TimerScrollWheelComplete As System.Windows.Forms.Timer
    Friend WithEvents mnuContamRadon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDynaRadonRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaRadon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolBuildRollBack As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuContamDust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timerSplashKill As System.Windows.Forms.Timer
    Friend WithEvents MouseHoverer As System.Windows.Forms.Timer
    Friend WithEvents NetworkTimer As System.Windows.Forms.Timer
    Friend WithEvents timerLicenseChange As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SetLockOffsetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timerVideoFlash As System.Windows.Forms.Timer
    Friend WithEvents ToolVideoOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuVidLive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVidTimeLapse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem55 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuOpenVidFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuVidSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuVidScreenCapture As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearSourcesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The items of this menu change stage entries; because they are distinct fields, each gets its
    ''' own Click handler rather than a shared one switching on Text.
    ''' </summary>
    Friend WithEvents mnuStages As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RenameToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CopyToSharedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToUniqueToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem50 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveOrderUpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveOrderDownToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerFlashStage As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem52 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem51 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TextureMoveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextureScaleRotateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolMoveReferenceScale As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem53 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearRollbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timerLicenseRecheck As System.Windows.Forms.Timer
    Friend WithEvents MergeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem62 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MergeAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem65 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ResetSettingsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem66 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuDynaQuick As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDynaBalanced As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuDynaDetailed As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem67 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menuDynaCustom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem68 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuDynaSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents timerFail As System.Windows.Forms.Timer
    Friend WithEvents timerLicenseCheckFirst As System.Windows.Forms.Timer
    Friend WithEvents timerLicenseCheckMidTerm As System.Windows.Forms.Timer
    Friend WithEvents timerFinalLicenseCheck As System.Windows.Forms.Timer
    Friend WithEvents TimerBorrowed As System.Windows.Forms.Timer
    Friend WithEvents FreeSplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripButton sits directly on a tool strip surface rather than inside a drop-down, and
    ''' raises Click without opening anything.
    ''' </summary>
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripMenuItem74 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FreeSplitToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Free2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FreeSplitHighlightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContaminantToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DustToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DPMToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GasToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadonToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem75 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem76 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem79 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem80 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem81 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem82 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem83 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem84 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem85 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem86 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem87 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem88 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem89 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToolHideShow As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents HideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem90 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem92 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHeatSimOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem77 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DailyFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem78 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironmentToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlywheelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMeasureItems As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnMeasureDirect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureShort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureResist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureFree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem95 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GraphToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimerAutoArchiveTick As System.Windows.Forms.Timer
    Friend WithEvents btnMeasureHoriz As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A FileSystemWatcher raises Changed, Created, Deleted and Renamed only after
    ''' EnableRaisingEvents is True and Path names an existing directory. Without a
    ''' SynchronizingObject such as this form, those events arrive on a thread-pool thread, and
    ''' handlers that touch controls must marshal through Invoke.
    ''' </summary>
    Friend WithEvents FileSystemWatcherOnedriveLoad As System.IO.FileSystemWatcher
    Friend WithEvents mnuDynaDust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaDust As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolMaintenanceLabel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureRoutes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnMeasureRefuge As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnMeasureDuct As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A DockPanelSuite DockPanel hosts DockContent windows such as the EditToolWindow fields
    ''' below. It can persist and restore their layout with SaveAsXml and LoadFromXml, the latter
    ''' relying on the delegate held in _deserializeDockContent.
    ''' </summary>
    Friend WithEvents dockPanel As WeifenLuo.WinFormsUI.Docking.DockPanel
    ''' <summary>
    ''' A drop-down button opens its DropDown on click. Items placed in DropDownItems raise their
    ''' own Click events, not the button's.
    ''' </summary>
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ConstructWaterwayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripDropDownButton6 As System.Windows.Forms.ToolStripDropDownButton
    ''' <summary>
    ''' Holds the air simulation option items below; the separator between them only divides the
    ''' menu visually.
    ''' </summary>
    Friend WithEvents mnuAirSimOptions As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents GradientToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HardyCrossToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AirSettingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AirflowSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfidenceSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EnvironSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfidenceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ConstructRefugeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolButtonPerspective As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripSeparator26 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TimerConnect As System.Windows.Forms.Timer
    Friend WithEvents AnnualFlywheelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExplosivesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuMultiDynaExplosive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeatSensitivityToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator25 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents statusRoomCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statusDoorCount As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents EscapeRoutesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem106 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem107 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TestSensorWarningEmailToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolFree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolContinuous As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomFreeForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomOrthogonal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomSemiOrthogonal As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolConstructRoomRectangular As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolConstructDoor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolOpenCloseDoor As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The RibbonControl owns the bar items declared below. Items live in its Items collection and
    ''' reach page groups through item links, so one item can appear in several groups while sharing
    ''' a single ItemClick event.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    ''' <summary>
    ''' Pages contain page groups, and groups contain links to items. The numbered pages and groups
    ''' are only containers and raise no commands of their own.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonAir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonFire As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonFind As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonDevice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonNewWindow As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarSubItem opens a nested menu of linked items. Clicking an entry raises that entry's
    ''' ItemClick rather than one on the sub-item.
    ''' </summary>
    Friend WithEvents BarSubContaminant As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubAddSource As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem16 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu needs its Ribbon or Manager property set to a RibbonControl or BarManager before
    ''' its links can be shown with ShowPopup.
    ''' </summary>
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents BarButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents TooFindSource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolClearResults As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolClearSources As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolClearFireEvents As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ToolClearMonitors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarToggleSwitchItem1 As DevExpress.XtraBars.BarToggleSwitchItem
    Friend WithEvents BarSubItemRecent As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonDemoMetal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonDemoCoal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonDemoSensor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem30 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Five separate button fields rather than a collection, so the number of entries these can
    ''' show is fixed at five when the code is compiled.
    ''' </summary>
    Friend WithEvents BarButtonRecent1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRecent2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRecent3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRecent4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonRecent5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem18 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarCheckItem keeps its own Checked state and raises CheckedChanged. Giving several items
    ''' the same nonzero GroupIndex makes checking one uncheck the others.
    ''' </summary>
    Friend WithEvents BarCheckEdit As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckZoom As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckEscape As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckPan As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckMonitor As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckFire As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckAddContaminant As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckReportSmoke As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarCheckReportFresh As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents BarButtonDataSource As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarCheckActivate As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' A DevExpress ImageCollection supplies images by index or by name. An item whose ImageIndex
    ''' lies outside the collection shows no image rather than failing.
    ''' </summary>
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup7 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem25 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A BarHeaderItem shows a caption as a header row inside menus and groups rather than acting
    ''' as a clickable button.
    ''' </summary>
    Friend WithEvents toolNewMessageAvailable As DevExpress.XtraBars.BarHeaderItem
    ''' <summary>
    ''' A BarEditItem shows the editor named by its Edit property, such as a repository combo box.
    ''' Its current value lives in the item's EditValue, not in the repository item, so one
    ''' repository item can back several edit items.
    ''' </summary>
    Friend WithEvents cmbStage As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    ''' <summary>
    ''' A BarButtonGroup lays its member items out as one compact row inside a page group.
    ''' </summary>
    Friend WithEvents BarButtonGroup1 As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' A RibbonPageCategory groups contextual pages, which appear on the ribbon only while the
    ''' category's Visible property is True.
    ''' </summary>
    Friend WithEvents RibbonPageCategory1 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents BarButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem36 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' Fields from here on are Private, unlike the Friend controls above, so code elsewhere in the
    ''' assembly cannot reach them directly.
    ''' </summary>
    Private _propertyGridEditControl As VentsimUI.PropertyGridEditControl
    Private _mainTab As MainTab
    ''' <summary>
    ''' Holds a DockPanelSuite DeserializeDockContent delegate, which LoadFromXml calls with each
    ''' persisted content string to get back the matching window. Returning Nothing for a string
    ''' leaves that window out of the restored layout.
    ''' </summary>
    Private _deserializeDockContent As WeifenLuo.WinFormsUI.Docking.DeserializeDockContent
    ''' <summary>
    ''' Together with _savedLeft and _savedTop, these hold a rectangle as four separate Integer
    ''' fields. Unassigned Integers default to 0, so reading them before any assignment yields a
    ''' zero-size rectangle at the origin.
    ''' </summary>
    Private _savedWidth As Integer
    Private _savedHeight As Integer
    ''' <summary>
    ''' Both tool window fields share the EditToolWindow type. Being WithEvents, handlers bound with
    ''' Handles follow whichever instance each field holds, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents EditFormToolWindow As EditToolWindow
    Friend WithEvents ModelExplorerFormToolWindow As EditToolWindow
    ''' <summary>
    ''' A DockPanelSuite DockState value. Until assigned, it holds the enum's zero member,
    ''' DockState.Unknown, which names no actual dock position.
    ''' </summary>
    Private _dockState As WeifenLuo.WinFormsUI.Docking.DockState
    ''' <summary>
    ''' A value-type Point, so before any assignment it is (0, 0), the same as Point.Empty, and
    ''' cannot be Nothing.
    ''' </summary>
    Private _mouseLocation As System.Drawing.Point
    Private _modelExplorer As VentsimUI.ModelExplorer
    ''' <summary>
    ''' An array of Keys values that is Nothing until assigned, so any loop over it needs a Nothing
    ''' check. Each entry may combine a key code with modifier flags, for example Keys.Control Or
    ''' Keys.S.
    ''' </summary>
    Private _shortcutKeys As System.Windows.Forms.Keys()
    Private _savedLeft As Integer
    Private _savedTop As Integer
    ''' <summary>
    ''' A Boolean that defaults to False until some method sets it.
    ''' </summary>
    Private _isInitializing As Boolean
    ''' <summary>
    ''' Holds a single dialog instance in a field rather than a local. Whatever is set on it
    ''' persists between uses until the field is replaced or set to Nothing.
    ''' </summary>
    Private _advancedSelectDialog As VentsimUI.dlgAdvancedSelect
End Class
