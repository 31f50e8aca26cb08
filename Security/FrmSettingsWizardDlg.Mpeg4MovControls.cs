/*
 * Holds the form's controls for the MPEG4 IPOD and MOV settings panels, plus a set of MP4SONYPSP
 * labels, as virtual properties over private backing fields. Every getter just returns its field.
 * Every setter stores the new reference while holding a lock on the form instance, because each
 * setter carries MethodImplOptions.Synchronized. The setters for cboAudioCompressors_MOV and
 * cboVideoCompressors_MOV also move the form's SelectedIndexChanged handler from the previous
 * combo box to the new one, so the handler follows whichever instance is currently assigned. Other
 * code in the partial class should assign through these properties rather than the fields, to keep
 * the lock and that handler wiring in effect.
 */
using Microsoft.VisualBasic;
using System;
using System.Runtime.CompilerServices;
using System.Web;
using System.Windows.Forms;
using System.Resources;

[Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public partial class FrmSettingsWizardDlg : System.Windows.Forms.Form
{
		/// <summary>
		/// First of the MP4SONYPSP labels, and it shows the pattern most properties here follow.
		/// The getter and setter only read or write the backing field. The property is virtual, so
		/// a derived form can override either accessor.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblChannelValue_MP4SONYPSP
		{
			// NoInlining keeps each read a real call to this accessor, so an override in a derived
			// form is always the code that runs. The getter takes no lock, so a read that overlaps
			// a set sees either the old or the new reference, because reference writes are atomic
			// in .NET.
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblChannelValue_MP4SONYPSP;
			}
			// Synchronized makes the setter hold a Monitor lock on the form instance while it
			// runs. Every setter in the class uses that same lock, so concurrent assignments to
			// different control properties run one at a time. Any other code that locks on the
			// form contends with them too.
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblChannelValue_MP4SONYPSP = value;
			}
		}
		/// <summary>
		/// Like the other plain setters, this one only swaps the stored reference. It does not add
		/// the new Label to a Controls collection or remove the old one, so any layout change must
		/// be made separately.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblAudioBitRateValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioBitRateValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioBitRateValue_MP4SONYPSP = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrequencyValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrequencyValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrequencyValue_MP4SONYPSP = value;
			}
		}
		/// <summary>
		/// Distinct from lblFrameRateValue_MP4SONYPSP further down; the two names differ only by
		/// the Value suffix, so check which one a change targets.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblFrameRate_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrameRate_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrameRate_MP4SONYPSP = value;
			}
		}
		/// <summary>
		/// This name uses the plural Compressors, while the IPOD counterpart
		/// lblAudioCompressorValue_MP4IPOD is singular. Match the exact spelling when referring to
		/// either one.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblAudioCompressorsValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioCompressorsValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioCompressorsValue_MP4SONYPSP = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideoBitrateValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoBitrateValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoBitrateValue_MP4SONYPSP = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrameRateValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrameRateValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrameRateValue_MP4SONYPSP = value;
			}
		}
		/// <summary>
		/// Distinct from lblVideoCompressor_MP4SONYPSP just below; the names differ only by the
		/// Value suffix.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblVideoCompressorValue_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoCompressorValue_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoCompressorValue_MP4SONYPSP = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideoCompressor_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoCompressor_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoCompressor_MP4SONYPSP = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideo_MP4SONYPSP
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideo_MP4SONYPSP;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideo_MP4SONYPSP = value;
			}
		}
		/// <summary>
		/// Start of the MPEG4 IPOD group: the panel, its header, the separators and group boxes,
		/// the cboVideoDimensionsiPOD combo box and its labels. None of the setters in this group
		/// touch events.
		/// </summary>
		internal virtual System.Windows.Forms.Panel pnlMPEG4IPODSettings
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _pnlMPEG4IPODSettings;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_pnlMPEG4IPODSettings = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxCompressorSettings_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxCompressorSettings_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxCompressorSettings_MP4IPOD = value;
			}
		}
		/// <summary>
		/// This is the only ComboBox in the IPOD group, and its setter moves no handler. If it is
		/// replaced at run time, any SelectedIndexChanged subscription stays on the old instance
		/// unless it is moved by hand.
		/// </summary>
		internal virtual System.Windows.Forms.ComboBox cboVideoDimensionsiPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboVideoDimensionsiPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_cboVideoDimensionsiPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudio_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudio_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudio_MP4IPOD = value;
			}
		}
		/// <summary>
		/// gbxAudioLine_MP4IPOD and gbxVideoLine_MP4IPOD are GroupBox controls held the same way as
		/// the labels, with no extra behaviour in get or set.
		/// </summary>
		internal virtual System.Windows.Forms.GroupBox gbxAudioLine_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxAudioLine_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxAudioLine_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxVideoLine_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxVideoLine_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxVideoLine_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrequency_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrequency_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrequency_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudioCompressors_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioCompressors_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioCompressors_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblChannel_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblChannel_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblChannel_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudioBitRate_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioBitRate_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioBitRate_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAspectRatio_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAspectRatio_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAspectRatio_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblDimension_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblDimension_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblDimension_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideoBitRate_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoBitRate_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoBitRate_MP4IPOD = value;
			}
		}
		/// <summary>
		/// The IPOD value labels from here down to lblFrameRateValue_MP4IPOD follow the same plain
		/// pattern. Replacing one through its setter leaves the form showing the old control until
		/// the new one is placed on a parent container.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblChannelValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblChannelValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblChannelValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudioBitRateValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioBitRateValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioBitRateValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrequencyValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrequencyValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrequencyValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrameRate_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrameRate_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrameRate_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudioCompressorValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudioCompressorValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudioCompressorValue_MP4IPOD = value;
			}
		}
		/// <summary>
		/// The property and its field both spell AspectRation, so code that reaches this label must
		/// use that exact spelling.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblAspectRationValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAspectRationValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAspectRationValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblDimensionValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblDimensionValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblDimensionValue_MP4IPOD = value;
			}
		}
		/// <summary>
		/// lblBitRateValue_MP4IPOD and lblVideoBitRate_MP4IPOD are separate properties with
		/// separate fields; the shown code links them in no way.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblBitRateValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblBitRateValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblBitRateValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrameRateValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrameRateValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrameRateValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideoCompressorValue_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoCompressorValue_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoCompressorValue_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideoCompressors_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideoCompressors_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideoCompressors_MP4IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVideo_MP4IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVideo_MP4IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVideo_MP4IPOD = value;
			}
		}
		/// <summary>
		/// lblHeader_IPOD, pnlTopHdr_Mpeg4Ipod and gbxTopSeparator_Mpeg4Ipod close the IPOD group,
		/// using the same plain get and locked set.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblHeader_IPOD
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblHeader_IPOD;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblHeader_IPOD = value;
			}
		}
		internal virtual System.Windows.Forms.Panel pnlTopHdr_Mpeg4Ipod
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _pnlTopHdr_Mpeg4Ipod;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_pnlTopHdr_Mpeg4Ipod = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxTopSeparator_Mpeg4Ipod
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxTopSeparator_Mpeg4Ipod;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxTopSeparator_Mpeg4Ipod = value;
			}
		}
		/// <summary>
		/// Start of the MOV group: the settings panel, header panel, separator, compressor group
		/// box, unit labels, channel radio buttons and the combo boxes. Two of those combo boxes
		/// have setters that rewire events.
		/// </summary>
		internal virtual System.Windows.Forms.Panel pnlMOVSettings
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _pnlMOVSettings;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_pnlMOVSettings = value;
			}
		}
		internal virtual System.Windows.Forms.Panel pnlTopHdr_Mov
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _pnlTopHdr_Mov;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_pnlTopHdr_Mov = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxTopSeparator_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxTopSeparator_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxTopSeparator_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblHeader_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblHeader_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblHeader_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxCompressorSettings_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxCompressorSettings_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxCompressorSettings_MOV = value;
			}
		}
		/// <summary>
		/// lblAQTBitRateUnit, lblAQTFreqUnit, lblVQTFrameRateUnit and lblVQTBitRateUnit carry no
		/// _MOV suffix but are declared within the MOV block. Their setters behave like every other
		/// plain one.
		/// </summary>
		internal virtual System.Windows.Forms.Label lblAQTBitRateUnit
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAQTBitRateUnit;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAQTBitRateUnit = value;
			}
		}
		/// <summary>
		/// rbtnStereo_MOV and rbtnMono_MOV are plain stored references. WinForms makes radio
		/// buttons on the same parent mutually exclusive, but these setters neither set Checked nor
		/// place the buttons, so which one is selected depends on setup code that runs after
		/// assignment.
		/// </summary>
		internal virtual System.Windows.Forms.RadioButton rbtnStereo_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _rbtnStereo_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_rbtnStereo_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.RadioButton rbtnMono_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _rbtnMono_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_rbtnMono_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAQTFreqUnit
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAQTFreqUnit;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAQTFreqUnit = value;
			}
		}
		/// <summary>
		/// cboFrameRates_MOV, cboFrequency_MOV, cboVideoBitRate_MOV and cboAudioBitRates_MOV have
		/// no event wiring in their setters. Only the two compressor combo boxes in this group move
		/// a handler when reassigned.
		/// </summary>
		internal virtual System.Windows.Forms.ComboBox cboFrameRates_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboFrameRates_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_cboFrameRates_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.ComboBox cboFrequency_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboFrequency_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_cboFrequency_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVQTFrameRateUnit
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVQTFrameRateUnit;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVQTFrameRateUnit = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblFrameRates_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblFrameRates_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblFrameRates_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblAudio_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblAudio_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblAudio_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.Label lblVQTBitRateUnit
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _lblVQTBitRateUnit;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_lblVQTBitRateUnit = value;
			}
		}
		internal virtual System.Windows.Forms.GroupBox gbxAudioLine_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _gbxAudioLine_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_gbxAudioLine_MOV = value;
			}
		}
		/// <summary>
		/// Unlike the plain combo boxes, this setter keeps
		/// cboAudioCompressors_MOV_SelectedIndexChanged attached to whichever ComboBox is currently
		/// stored. The lock from Synchronized makes detach, store and attach one step with respect
		/// to every other setter.
		/// </summary>
		internal virtual System.Windows.Forms.ComboBox cboAudioCompressors_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboAudioCompressors_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				// One delegate serves both the removal and the addition. Delegates compare equal
				// by target and method, so the -= below matches the subscription made by an
				// earlier call to this setter.
				EventHandler handler = cboAudioCompressors_MOV_SelectedIndexChanged;
				// On the first assignment the field is still null, so only the subscription
				// further down runs.
				if (_cboAudioCompressors_MOV != null)
				{
					// Detaching first stops the outgoing combo box from calling the form's handler
					// after it is replaced. Without this step, a replaced control that is still
					// shown would keep firing the handler on selection changes.
					_cboAudioCompressors_MOV.SelectedIndexChanged -= handler;
				}
			
				// Storing before the second test means that test checks the incoming value, not
				// the old one.
				_cboAudioCompressors_MOV = value;
			
				// Assigning null leaves the handler detached from every control. Example: assign
				// A, then A again, then B. The first call adds the handler to A (one
				// subscription). The second removes it and re-adds it on A (still one). The third
				// removes it from A (zero) and adds it to B (one).
				if (_cboAudioCompressors_MOV != null)
				{
					_cboAudioCompressors_MOV.SelectedIndexChanged += handler;
				}
			}
		}
		internal virtual System.Windows.Forms.ComboBox cboVideoBitRate_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboVideoBitRate_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_cboVideoBitRate_MOV = value;
			}
		}
		internal virtual System.Windows.Forms.ComboBox cboAudioBitRates_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboAudioBitRates_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				_cboAudioBitRates_MOV = value;
			}
		}
		/// <summary>
		/// Same rewiring as cboAudioCompressors_MOV, but for
		/// cboVideoCompressors_MOV_SelectedIndexChanged. The two setters share no state, so
		/// replacing one combo box never touches the other's subscription.
		/// </summary>
		internal virtual System.Windows.Forms.ComboBox cboVideoCompressors_MOV
		{
			[MethodImpl(MethodImplOptions.NoInlining)]
			get
			{
				return _cboVideoCompressors_MOV;
			}
			[MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.Synchronized)]
			set
			{
				EventHandler handler = cboVideoCompressors_MOV_SelectedIndexChanged;
				// A null field here means nothing was stored before, so there is nothing to
				// detach.
				if (_cboVideoCompressors_MOV != null)
				{
					// Removing a handler that was never added is a no-op for .NET events, so this
					// line is harmless even if the old control was subscribed some other way or
					// not at all.
					_cboVideoCompressors_MOV.SelectedIndexChanged -= handler;
				}
			
				// The assignment sits between detach and attach, so that at no point are both the
				// old and the new control subscribed.
				_cboVideoCompressors_MOV = value;
			
				// Assigning the same instance again nets out to one subscription, since the -=
				// above removed the earlier one before this +=.
				if (_cboVideoCompressors_MOV != null)
				{
					_cboVideoCompressors_MOV.SelectedIndexChanged += handler;
				}
			}
		}

		/// <summary>
		/// Backing fields for the properties above; each is null until assigned. Writing a field
		/// directly skips the setter's lock, and for the two compressor combo boxes it also skips
		/// the handler move.
		/// </summary>
		private System.Windows.Forms.Label _lblChannelValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblAudioBitRateValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblFrequencyValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblFrameRate_MP4SONYPSP;
		private System.Windows.Forms.Label _lblAudioCompressorsValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblVideoBitrateValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblFrameRateValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblVideoCompressorValue_MP4SONYPSP;
		private System.Windows.Forms.Label _lblVideoCompressor_MP4SONYPSP;
		private System.Windows.Forms.Label _lblVideo_MP4SONYPSP;
		/// <summary>
		/// Fields for the IPOD panel and its controls start here, in the same order as their
		/// properties.
		/// </summary>
		private System.Windows.Forms.Panel _pnlMPEG4IPODSettings;
		private System.Windows.Forms.GroupBox _gbxCompressorSettings_MP4IPOD;
		private System.Windows.Forms.ComboBox _cboVideoDimensionsiPOD;
		private System.Windows.Forms.Label _lblAudio_MP4IPOD;
		private System.Windows.Forms.GroupBox _gbxAudioLine_MP4IPOD;
		private System.Windows.Forms.GroupBox _gbxVideoLine_MP4IPOD;
		private System.Windows.Forms.Label _lblFrequency_MP4IPOD;
		private System.Windows.Forms.Label _lblAudioCompressors_MP4IPOD;
		private System.Windows.Forms.Label _lblChannel_MP4IPOD;
		private System.Windows.Forms.Label _lblAudioBitRate_MP4IPOD;
		private System.Windows.Forms.Label _lblAspectRatio_MP4IPOD;
		private System.Windows.Forms.Label _lblDimension_MP4IPOD;
		private System.Windows.Forms.Label _lblVideoBitRate_MP4IPOD;
		private System.Windows.Forms.Label _lblChannelValue_MP4IPOD;
		private System.Windows.Forms.Label _lblAudioBitRateValue_MP4IPOD;
		private System.Windows.Forms.Label _lblFrequencyValue_MP4IPOD;
		private System.Windows.Forms.Label _lblFrameRate_MP4IPOD;
		private System.Windows.Forms.Label _lblAudioCompressorValue_MP4IPOD;
		private System.Windows.Forms.Label _lblAspectRationValue_MP4IPOD;
		private System.Windows.Forms.Label _lblDimensionValue_MP4IPOD;
		private System.Windows.Forms.Label _lblBitRateValue_MP4IPOD;
		private System.Windows.Forms.Label _lblFrameRateValue_MP4IPOD;
		private System.Windows.Forms.Label _lblVideoCompressorValue_MP4IPOD;
		private System.Windows.Forms.Label _lblVideoCompressors_MP4IPOD;
		private System.Windows.Forms.Label _lblVideo_MP4IPOD;
		private System.Windows.Forms.Label _lblHeader_IPOD;
		private System.Windows.Forms.Panel _pnlTopHdr_Mpeg4Ipod;
		private System.Windows.Forms.GroupBox _gbxTopSeparator_Mpeg4Ipod;
		/// <summary>
		/// Fields for the MOV panel and its controls start here.
		/// </summary>
		private System.Windows.Forms.Panel _pnlMOVSettings;
		private System.Windows.Forms.Panel _pnlTopHdr_Mov;
		private System.Windows.Forms.GroupBox _gbxTopSeparator_MOV;
		private System.Windows.Forms.Label _lblHeader_MOV;
		private System.Windows.Forms.GroupBox _gbxCompressorSettings_MOV;
		private System.Windows.Forms.Label _lblAQTBitRateUnit;
		private System.Windows.Forms.RadioButton _rbtnStereo_MOV;
		private System.Windows.Forms.RadioButton _rbtnMono_MOV;
		private System.Windows.Forms.Label _lblAQTFreqUnit;
		private System.Windows.Forms.ComboBox _cboFrameRates_MOV;
		private System.Windows.Forms.ComboBox _cboFrequency_MOV;
		private System.Windows.Forms.Label _lblVQTFrameRateUnit;
		private System.Windows.Forms.Label _lblFrameRates_MOV;
		private System.Windows.Forms.Label _lblAudio_MOV;
		private System.Windows.Forms.Label _lblVQTBitRateUnit;
		private System.Windows.Forms.GroupBox _gbxAudioLine_MOV;
		/// <summary>
		/// Assign through cboAudioCompressors_MOV rather than this field. Otherwise
		/// SelectedIndexChanged stays attached to the instance held before, and the new combo box
		/// never reaches the form's handler.
		/// </summary>
		private System.Windows.Forms.ComboBox _cboAudioCompressors_MOV;
		private System.Windows.Forms.ComboBox _cboVideoBitRate_MOV;
		private System.Windows.Forms.ComboBox _cboAudioBitRates_MOV;
		/// <summary>
		/// Same rule as _cboAudioCompressors_MOV: set it through cboVideoCompressors_MOV so that
		/// cboVideoCompressors_MOV_SelectedIndexChanged moves with it.
		/// </summary>
		private System.Windows.Forms.ComboBox _cboVideoCompressors_MOV;
}
