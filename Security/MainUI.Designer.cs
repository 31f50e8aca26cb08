using System;
using System.Diagnostics;
using Microsoft.VisualBasic.CompilerServices;
using UIControls;
using System.Windows.Forms;

public partial class MainUI : Form
{
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemOpenDestination
	{
		get
		{
			return _mnuSubItemOpenDestination;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemOpenDestination_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemOpenDestination != null)
			{
				_mnuSubItemOpenDestination.Click -= eventHandler;
				_mnuSubItemOpenDestination.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemOpenDestination = value;
			
			if (_mnuSubItemOpenDestination != null)
			{
				_mnuSubItemOpenDestination.Click += eventHandler;
				_mnuSubItemOpenDestination.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemCopyConverted
	{
		get
		{
			return _mnuSubItemCopyConverted;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemCopyConverted_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemCopyConverted != null)
			{
				_mnuSubItemCopyConverted.Click -= eventHandler;
				_mnuSubItemCopyConverted.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemCopyConverted = value;
			
			if (_mnuSubItemCopyConverted != null)
			{
				_mnuSubItemCopyConverted.Click += eventHandler;
				_mnuSubItemCopyConverted.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator mnuSubItemSepratorACopyConverted
	{
		get
		{
			return _mnuSubItemSepratorACopyConverted;
		}
		set
		{
			
			_mnuSubItemSepratorACopyConverted = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemSaveSession
	{
		get
		{
			return _mnuSubItemSaveSession;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemSaveSession_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemSaveSession != null)
			{
				_mnuSubItemSaveSession.Click -= eventHandler;
				_mnuSubItemSaveSession.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemSaveSession = value;
			
			if (_mnuSubItemSaveSession != null)
			{
				_mnuSubItemSaveSession.Click += eventHandler;
				_mnuSubItemSaveSession.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemLoadSession
	{
		get
		{
			return _mnuSubItemLoadSession;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemLoadSession_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemLoadSession != null)
			{
				_mnuSubItemLoadSession.Click -= eventHandler;
				_mnuSubItemLoadSession.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemLoadSession = value;
			
			if (_mnuSubItemLoadSession != null)
			{
				_mnuSubItemLoadSession.Click += eventHandler;
				_mnuSubItemLoadSession.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemClearSession
	{
		get
		{
			return _mnuSubItemClearSession;
		}
		set
		{
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			EventHandler eventHandler = mnuSubItemClearSession_Click;
			
			if (_mnuSubItemClearSession != null)
			{
				_mnuSubItemClearSession.ItemSelected -= itemSelectedEventHandler;
				_mnuSubItemClearSession.Click -= eventHandler;
			}
			
			_mnuSubItemClearSession = value;
			
			if (_mnuSubItemClearSession != null)
			{
				_mnuSubItemClearSession.ItemSelected += itemSelectedEventHandler;
				_mnuSubItemClearSession.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator mnuSubItemSepratorACloseSession
	{
		get
		{
			return _mnuSubItemSepratorACloseSession;
		}
		set
		{
			
			_mnuSubItemSepratorACloseSession = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemExit
	{
		get
		{
			return _mnuSubItemExit;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemExit_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemExit != null)
			{
				_mnuSubItemExit.Click -= eventHandler;
				_mnuSubItemExit.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemExit = value;
			
			if (_mnuSubItemExit != null)
			{
				_mnuSubItemExit.Click += eventHandler;
				_mnuSubItemExit.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripMenuItem mnuItemEdit
	{
		get
		{
			return _mnuItemEdit;
		}
		set
		{
			EventHandler eventHandler = mnuItemEdit_DropDownOpened;
			EventHandler eventHandler1 = mnuItemEdit_DropDownClosed;
			
			if (_mnuItemEdit != null)
			{
				_mnuItemEdit.DropDownOpened -= eventHandler;
				_mnuItemEdit.DropDownClosed -= eventHandler1;
			}
			
			_mnuItemEdit = value;
			
			if (_mnuItemEdit != null)
			{
				_mnuItemEdit.DropDownOpened += eventHandler;
				_mnuItemEdit.DropDownClosed += eventHandler1;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemSelectAll
	{
		get
		{
			return _mnuSubItemSelectAll;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemSelectAll_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemSelectAll != null)
			{
				_mnuSubItemSelectAll.Click -= eventHandler;
				_mnuSubItemSelectAll.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemSelectAll = value;
			
			if (_mnuSubItemSelectAll != null)
			{
				_mnuSubItemSelectAll.Click += eventHandler;
				_mnuSubItemSelectAll.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemUnselectAll
	{
		get
		{
			return _mnuSubItemUnselectAll;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemUnselectAll_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemUnselectAll != null)
			{
				_mnuSubItemUnselectAll.Click -= eventHandler;
				_mnuSubItemUnselectAll.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemUnselectAll = value;
			
			if (_mnuSubItemUnselectAll != null)
			{
				_mnuSubItemUnselectAll.Click += eventHandler;
				_mnuSubItemUnselectAll.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemRemove
	{
		get
		{
			return _mnuSubItemRemove;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemRemove_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemRemove != null)
			{
				_mnuSubItemRemove.Click -= eventHandler;
				_mnuSubItemRemove.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemRemove = value;
			
			if (_mnuSubItemRemove != null)
			{
				_mnuSubItemRemove.Click += eventHandler;
				_mnuSubItemRemove.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemRemoveAll
	{
		get
		{
			return _mnuSubItemRemoveAll;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemRemoveAll_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemRemoveAll != null)
			{
				_mnuSubItemRemoveAll.Click -= eventHandler;
				_mnuSubItemRemoveAll.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemRemoveAll = value;
			
			if (_mnuSubItemRemoveAll != null)
			{
				_mnuSubItemRemoveAll.Click += eventHandler;
				_mnuSubItemRemoveAll.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripMenuItem mnuItemTools
	{
		get
		{
			return _mnuItemTools;
		}
		set
		{
			EventHandler eventHandler = mnuItemTools_DropDownOpened;
			EventHandler eventHandler1 = mnuItemEdit_DropDownClosed;
			
			if (_mnuItemTools != null)
			{
				_mnuItemTools.DropDownOpened -= eventHandler;
				_mnuItemTools.DropDownClosed -= eventHandler1;
			}
			
			_mnuItemTools = value;
			
			if (_mnuItemTools != null)
			{
				_mnuItemTools.DropDownOpened += eventHandler;
				_mnuItemTools.DropDownClosed += eventHandler1;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemVideoEffects
	{
		get
		{
			return _mnuSubItemVideoEffects;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemVideoEffects_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemVideoEffects != null)
			{
				_mnuSubItemVideoEffects.Click -= eventHandler;
				_mnuSubItemVideoEffects.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemVideoEffects = value;
			
			if (_mnuSubItemVideoEffects != null)
			{
				_mnuSubItemVideoEffects.Click += eventHandler;
				_mnuSubItemVideoEffects.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemSplitFile
	{
		get
		{
			return _mnuSubItemSplitFile;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemSplitFile_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemSplitFile != null)
			{
				_mnuSubItemSplitFile.Click -= eventHandler;
				_mnuSubItemSplitFile.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemSplitFile = value;
			
			if (_mnuSubItemSplitFile != null)
			{
				_mnuSubItemSplitFile.Click += eventHandler;
				_mnuSubItemSplitFile.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator mnuSubItemSepratorAExtract
	{
		get
		{
			return _mnuSubItemSepratorAExtract;
		}
		set
		{
			
			_mnuSubItemSepratorAExtract = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemExportToPSP
	{
		get
		{
			return _mnuSubItemExportToPSP;
		}
		set
		{
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			EventHandler eventHandler = mnuSubItemExportToPSP_Click;
			
			if (_mnuSubItemExportToPSP != null)
			{
				_mnuSubItemExportToPSP.ItemSelected -= itemSelectedEventHandler;
				_mnuSubItemExportToPSP.Click -= eventHandler;
			}
			
			_mnuSubItemExportToPSP = value;
			
			if (_mnuSubItemExportToPSP != null)
			{
				_mnuSubItemExportToPSP.ItemSelected += itemSelectedEventHandler;
				_mnuSubItemExportToPSP.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator mnuSubItemSepratorAExportTo
	{
		get
		{
			return _mnuSubItemSepratorAExportTo;
		}
		set
		{
			
			_mnuSubItemSepratorAExportTo = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual UIControls.ToolStripMenuItemEx mnuSubItemSettingsTool
	{
		get
		{
			return _mnuSubItemSettingsTool;
		}
		set
		{
			EventHandler eventHandler = mnuSubItemSettingsTool_Click;
			UIControls.ToolStripMenuItemEx.ItemSelectedHandler itemSelectedEventHandler = MenuItemClick_UIAction;
			
			if (_mnuSubItemSettingsTool != null)
			{
				_mnuSubItemSettingsTool.Click -= eventHandler;
				_mnuSubItemSettingsTool.ItemSelected -= itemSelectedEventHandler;
			}
			
			_mnuSubItemSettingsTool = value;
			
			if (_mnuSubItemSettingsTool != null)
			{
				_mnuSubItemSettingsTool.Click += eventHandler;
				_mnuSubItemSettingsTool.ItemSelected += itemSelectedEventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnAddFile
	{
		get
		{
			return _tstripbtnAddFile;
		}
		set
		{
			EventHandler eventHandler = tstripbtnAddFile_Click;
			
			if (_tstripbtnAddFile != null)
			{
				_tstripbtnAddFile.Click -= eventHandler;
			}
			
			_tstripbtnAddFile = value;
			
			if (_tstripbtnAddFile != null)
			{
				_tstripbtnAddFile.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnSearchMedia
	{
		get
		{
			return _tstripbtnSearchMedia;
		}
		set
		{
			EventHandler eventHandler = tstripbtnSearchMedia_Click;
			
			if (_tstripbtnSearchMedia != null)
			{
				_tstripbtnSearchMedia.Click -= eventHandler;
			}
			
			_tstripbtnSearchMedia = value;
			
			if (_tstripbtnSearchMedia != null)
			{
				_tstripbtnSearchMedia.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator tstripSepratorASearch
	{
		get
		{
			return _tstripSepratorASearch;
		}
		set
		{
			
			_tstripSepratorASearch = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnStopConversion
	{
		get
		{
			return _tstripbtnStopConversion;
		}
		set
		{
			EventHandler eventHandler = tstripbtnStopConversion_Click;
			
			if (_tstripbtnStopConversion != null)
			{
				_tstripbtnStopConversion.Click -= eventHandler;
			}
			
			_tstripbtnStopConversion = value;
			
			if (_tstripbtnStopConversion != null)
			{
				_tstripbtnStopConversion.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator tstripSepratorAConvert
	{
		get
		{
			return _tstripSepratorAConvert;
		}
		set
		{
			
			_tstripSepratorAConvert = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnRemove
	{
		get
		{
			return _tstripbtnRemove;
		}
		set
		{
			EventHandler eventHandler = tstripbtnRemove_Click;
			EventHandler eventHandler1 = tstripbtnRemove_EnabledChanged;
			
			if (_tstripbtnRemove != null)
			{
				_tstripbtnRemove.Click -= eventHandler;
				_tstripbtnRemove.EnabledChanged -= eventHandler1;
			}
			
			_tstripbtnRemove = value;
			
			if (_tstripbtnRemove != null)
			{
				_tstripbtnRemove.Click += eventHandler;
				_tstripbtnRemove.EnabledChanged += eventHandler1;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator tstripSepratorARemove
	{
		get
		{
			return _tstripSepratorARemove;
		}
		set
		{
			
			_tstripSepratorARemove = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnEffects
	{
		get
		{
			return _tstripbtnEffects;
		}
		set
		{
			EventHandler eventHandler = tstripbtnEffects_Click;
			
			if (_tstripbtnEffects != null)
			{
				_tstripbtnEffects.Click -= eventHandler;
			}
			
			_tstripbtnEffects = value;
			
			if (_tstripbtnEffects != null)
			{
				_tstripbtnEffects.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnSplit
	{
		get
		{
			return _tstripbtnSplit;
		}
		set
		{
			EventHandler eventHandler = tstripbtnSplit_Click;
			
			if (_tstripbtnSplit != null)
			{
				_tstripbtnSplit.Click -= eventHandler;
			}
			
			_tstripbtnSplit = value;
			
			if (_tstripbtnSplit != null)
			{
				_tstripbtnSplit.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnRip
	{
		get
		{
			return _tstripbtnRip;
		}
		set
		{
			EventHandler eventHandler = tstripbtnRip_Click;
			EventHandler eventHandler1 = tstripbtnRip_EnabledChanged;
			
			if (_tstripbtnRip != null)
			{
				_tstripbtnRip.Click -= eventHandler;
				_tstripbtnRip.EnabledChanged -= eventHandler1;
			}
			
			_tstripbtnRip = value;
			
			if (_tstripbtnRip != null)
			{
				_tstripbtnRip.Click += eventHandler;
				_tstripbtnRip.EnabledChanged += eventHandler1;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator tstripSepratorARip
	{
		get
		{
			return _tstripSepratorARip;
		}
		set
		{
			
			_tstripSepratorARip = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnSettings
	{
		get
		{
			return _tstripbtnSettings;
		}
		set
		{
			EventHandler eventHandler = tstripbtnSettings_Click;
			
			if (_tstripbtnSettings != null)
			{
				_tstripbtnSettings.Click -= eventHandler;
			}
			
			_tstripbtnSettings = value;
			
			if (_tstripbtnSettings != null)
			{
				_tstripbtnSettings.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripSeparator tstripSepratorASettings
	{
		get
		{
			return _tstripSepratorASettings;
		}
		set
		{
			
			_tstripSepratorASettings = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripButton tstripbtnHelp
	{
		get
		{
			return _tstripbtnHelp;
		}
		set
		{
			EventHandler eventHandler = tstripbtnHelp_Click;
			
			if (_tstripbtnHelp != null)
			{
				_tstripbtnHelp.Click -= eventHandler;
			}
			
			_tstripbtnHelp = value;
			
			if (_tstripbtnHelp != null)
			{
				_tstripbtnHelp.Click += eventHandler;
			}
			
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStrip tstripConversionTools
	{
		get
		{
			return _tstripConversionTools;
		}
		set
		{
			
			_tstripConversionTools = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual StatusStrip stsStripFileInfo
	{
		get
		{
			return _stsStripFileInfo;
		}
		set
		{
			
			_stsStripFileInfo = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripStatusLabel stsStrip_LblSourcePath
	{
		get
		{
			return _stsStrip_LblSourcePath;
		}
		set
		{
			
			_stsStrip_LblSourcePath = value;
		}
	}
	
	[DebuggerNonUserCode()]
	internal virtual ToolStripStatusLabel stsStrip_LblFilesSourcePathName
	{
		get
		{
			return _stsStrip_LblFilesSourcePathName;
		}
		set
		{
			
			_stsStrip_LblFilesSourcePathName = value;
		}
	}

	private UIControls.ToolStripMenuItemEx _mnuSubItemOpenDestination;
	private UIControls.ToolStripMenuItemEx _mnuSubItemCopyConverted;
	private ToolStripSeparator _mnuSubItemSepratorACopyConverted;
	private UIControls.ToolStripMenuItemEx _mnuSubItemSaveSession;
	private UIControls.ToolStripMenuItemEx _mnuSubItemLoadSession;
	private UIControls.ToolStripMenuItemEx _mnuSubItemClearSession;
	private ToolStripSeparator _mnuSubItemSepratorACloseSession;
	private UIControls.ToolStripMenuItemEx _mnuSubItemExit;
	private ToolStripMenuItem _mnuItemEdit;
	private UIControls.ToolStripMenuItemEx _mnuSubItemSelectAll;
	private UIControls.ToolStripMenuItemEx _mnuSubItemUnselectAll;
	private UIControls.ToolStripMenuItemEx _mnuSubItemRemove;
	private UIControls.ToolStripMenuItemEx _mnuSubItemRemoveAll;
	private ToolStripMenuItem _mnuItemTools;
	private UIControls.ToolStripMenuItemEx _mnuSubItemVideoEffects;
	private UIControls.ToolStripMenuItemEx _mnuSubItemSplitFile;
	private ToolStripSeparator _mnuSubItemSepratorAExtract;
	private UIControls.ToolStripMenuItemEx _mnuSubItemExportToPSP;
	private ToolStripSeparator _mnuSubItemSepratorAExportTo;
	private UIControls.ToolStripMenuItemEx _mnuSubItemSettingsTool;
	private ToolStripButton _tstripbtnAddFile;
	private ToolStripButton _tstripbtnSearchMedia;
	private ToolStripSeparator _tstripSepratorASearch;
	private ToolStripButton _tstripbtnStopConversion;
	private ToolStripSeparator _tstripSepratorAConvert;
	private ToolStripButton _tstripbtnRemove;
	private ToolStripSeparator _tstripSepratorARemove;
	private ToolStripButton _tstripbtnEffects;
	private ToolStripButton _tstripbtnSplit;
	private ToolStripButton _tstripbtnRip;
	private ToolStripSeparator _tstripSepratorARip;
	private ToolStripButton _tstripbtnSettings;
	private ToolStripSeparator _tstripSepratorASettings;
	private ToolStripButton _tstripbtnHelp;
	private ToolStrip _tstripConversionTools;
	private StatusStrip _stsStripFileInfo;
	private ToolStripStatusLabel _stsStrip_LblSourcePath;
	private ToolStripStatusLabel _stsStrip_LblFilesSourcePathName;
}
