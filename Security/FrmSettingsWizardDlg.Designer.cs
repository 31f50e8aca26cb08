using System.Windows.Forms;

public partial class FrmSettingsWizardDlg : System.Windows.Forms.Form {
	internal virtual Label lblFrameRateValue_VCDNTSC {
		get { return this._lblFrameRateValue_VCDNTSC; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblFrameRateValue_VCDNTSC = value; }
	}
	
	internal virtual Label lblVideoCompressorName_VCDNTSC {
		get { return this._lblVideoCompressorName_VCDNTSC; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVideoCompressorName_VCDNTSC = value; }
	}
	
	internal virtual Label lblVideoCompressor_VCDNTSC {
		get { return this._lblVideoCompressor_VCDNTSC; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVideoCompressor_VCDNTSC = value; }
	}
	
	internal virtual Label lblVideoHeader_VCDNTSC {
		get { return this._lblVideoHeader_VCDNTSC; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVideoHeader_VCDNTSC = value; }
	}
	
	internal virtual Label lblHeader_VCDNTSC {
		get { return this._lblHeader_VCDNTSC; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblHeader_VCDNTSC = value; }
	}
	
	internal virtual GroupBox gbxAudioProperties {
		get { return this._gbxAudioProperties; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxAudioProperties = value; }
	}
	
	internal virtual ComboBox cboAudioBitrate_MPEG1 {
		get { return this._cboAudioBitrate_MPEG1; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._cboAudioBitrate_MPEG1 = value; }
	}
	
	internal virtual Label lblDimensionHdr_Mpeg1Custom {
		get { return this._lblDimensionHdr_Mpeg1Custom; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblDimensionHdr_Mpeg1Custom = value; }
	}
	
	internal virtual Label lblBitRateUnitMpeg1 {
		get { return this._lblBitRateUnitMpeg1; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblBitRateUnitMpeg1 = value; }
	}
	
	internal virtual TableLayoutPanel tbpnlSettingInfo {
		get { return this._tbpnlSettingInfo; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._tbpnlSettingInfo = value; }
	}
	
	internal virtual GroupBox gbxVideoProperties {
		get { return this._gbxVideoProperties; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxVideoProperties = value; }
	}
	
	internal virtual Panel pnlTopHdr_Ogg {
		get { return this._pnlTopHdr_Ogg; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_Ogg = value; }
	}
	
	internal virtual Panel pnlTopHdr_MpegVcd {
		get { return this._pnlTopHdr_MpegVcd; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_MpegVcd = value; }
	}
	
	internal virtual Panel pnlTopHdr_Mp3 {
		get { return this._pnlTopHdr_Mp3; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_Mp3 = value; }
	}
	
	internal virtual Panel pnlTopHdr_M4a {
		get { return this._pnlTopHdr_M4a; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_M4a = value; }
	}
	
	internal virtual Panel pnlTopHdr_Wav {
		get { return this._pnlTopHdr_Wav; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_Wav = value; }
	}
	
	internal virtual Panel pnlTopHdr_Mpeg1Custom {
		get { return this._pnlTopHdr_Mpeg1Custom; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_Mpeg1Custom = value; }
	}
	
	internal virtual Panel pnlTopHdr_AVI {
		get { return this._pnlTopHdr_AVI; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_AVI = value; }
	}
	
	internal virtual Panel pnlAMRSettings {
		get { return this._pnlAMRSettings; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlAMRSettings = value; }
	}
	
	internal virtual Label lblCompressors_AMR {
		get { return this._lblCompressors_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblCompressors_AMR = value; }
	}
	
	internal virtual Label lblBitrateUnitAMR {
		get { return this._lblBitrateUnitAMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblBitrateUnitAMR = value; }
	}
	
	internal virtual Label lblFrequency_AMR {
		get { return this._lblFrequency_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblFrequency_AMR = value; }
	}
	
	internal virtual Label lblFreqUnitAMR {
		get { return this._lblFreqUnitAMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblFreqUnitAMR = value; }
	}
	
	internal virtual Label lblChannels_AMR {
		get { return this._lblChannels_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblChannels_AMR = value; }
	}
	
	internal virtual Label lblBitRates_AMR {
		get { return this._lblBitRates_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblBitRates_AMR = value; }
	}
	
	internal virtual Label lblMono_AMR {
		get { return this._lblMono_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblMono_AMR = value; }
	}
	
	internal virtual Label lblHeader_AMR {
		get { return this._lblHeader_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblHeader_AMR = value; }
	}
	
	internal virtual Panel pnlTopHdr_Amr {
		get { return this._pnlTopHdr_Amr; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_Amr = value; }
	}
	
	internal virtual GroupBox gbxTopSeparator_AMR {
		get { return this._gbxTopSeparator_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxTopSeparator_AMR = value; }
	}
	
	internal virtual GroupBox gbxCompSettings_AMR {
		get { return this._gbxCompSettings_AMR; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxCompSettings_AMR = value; }
	}
	
	internal virtual Panel pnlWMFSettings {
		get { return this._pnlWMFSettings; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlWMFSettings = value; }
	}
	
	internal virtual Label lblVideoProfile {
		get { return this._lblVideoProfile; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVideoProfile = value; }
	}
	
	internal virtual Label lblHeader_WMF {
		get { return this._lblHeader_WMF; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblHeader_WMF = value; }
	}
	
	internal virtual Panel pnlTopHdrWMF {
		get { return this._pnlTopHdrWMF; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdrWMF = value; }
	}
	
	internal virtual GroupBox gbxTopSeparator_WMF {
		get { return this._gbxTopSeparator_WMF; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxTopSeparator_WMF = value; }
	}
	
	internal virtual Panel pnl3GPPSettings {
		get { return this._pnl3GPPSettings; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnl3GPPSettings = value; }
	}
	
	internal virtual Panel pnlTopHdr_3gp {
		get { return this._pnlTopHdr_3gp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._pnlTopHdr_3gp = value; }
	}
	
	internal virtual GroupBox gbxTopSeparator_3gp {
		get { return this._gbxTopSeparator_3gp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxTopSeparator_3gp = value; }
	}
	
	internal virtual Label lblHeader_3GPP {
		get { return this._lblHeader_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblHeader_3GPP = value; }
	}
	
	internal virtual GroupBox gbxCompressorSettings_3GPP {
		get { return this._gbxCompressorSettings_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxCompressorSettings_3GPP = value; }
	}
	
	internal virtual Label lblVFrameRateUnit3Gpp {
		get { return this._lblVFrameRateUnit3Gpp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVFrameRateUnit3Gpp = value; }
	}
	
	internal virtual ComboBox cboAudioBitRates_3GPP {
		get { return this._cboAudioBitRates_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._cboAudioBitRates_3GPP = value; }
	}
	
	internal virtual RadioButton rbtnMono_3GPP {
		get { return this._rbtnMono_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._rbtnMono_3GPP = value; }
	}
	
	internal virtual ComboBox cboVideoBitRates_3GPP {
		get { return this._cboVideoBitRates_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._cboVideoBitRates_3GPP = value; }
	}
	
	internal virtual RadioButton rbtnStereo_3GPP {
		get { return this._rbtnStereo_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._rbtnStereo_3GPP = value; }
	}
	
	internal virtual ComboBox cboFrameRate_3GPP {
		get { return this._cboFrameRate_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._cboFrameRate_3GPP = value; }
	}
	
	internal virtual ComboBox cboFrequency_3GPP {
		get { return this._cboFrequency_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._cboFrequency_3GPP = value; }
	}
	
	internal virtual Label lblAudio_3GPP {
		get { return this._lblAudio_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblAudio_3GPP = value; }
	}
	
	internal virtual GroupBox gbxAudioLine_3GPP {
		get { return this._gbxAudioLine_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxAudioLine_3GPP = value; }
	}
	
	internal virtual ComboBox cboAudioCompressors_3GPP {
		get { return this._cboAudioCompressors_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			System.EventHandler handler = new System.EventHandler(this.cboAudioCompressors_3GPP_SelectedIndexChanged);
			if (this._cboAudioCompressors_3GPP != null) {
				this._cboAudioCompressors_3GPP.SelectedIndexChanged -= handler;
			}
			this._cboAudioCompressors_3GPP = value;
			if (this._cboAudioCompressors_3GPP != null) {
				this._cboAudioCompressors_3GPP.SelectedIndexChanged += handler;
			}
		}
	}
	
	internal virtual ComboBox cboVideoCompressors_3GPP {
		get { return this._cboVideoCompressors_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set {
			System.EventHandler handler = new System.EventHandler(this.cboVideoCompressors_3GPP_SelectedIndexChanged);
			if (this._cboVideoCompressors_3GPP != null) {
				this._cboVideoCompressors_3GPP.SelectedIndexChanged -= handler;
			}
			this._cboVideoCompressors_3GPP = value;
			if (this._cboVideoCompressors_3GPP != null) {
				this._cboVideoCompressors_3GPP.SelectedIndexChanged += handler;
			}
		}
	}
	
	internal virtual GroupBox gbxVideoLine_3GPP {
		get { return this._gbxVideoLine_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._gbxVideoLine_3GPP = value; }
	}
	
	internal virtual Label lblFrequency_3GPP {
		get { return this._lblFrequency_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblFrequency_3GPP = value; }
	}
	
	internal virtual Label lblAudioCompressors_3GPP {
		get { return this._lblAudioCompressors_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblAudioCompressors_3GPP = value; }
	}
	
	internal virtual Label lblBitRateUnit3Gpp {
		get { return this._lblBitRateUnit3Gpp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblBitRateUnit3Gpp = value; }
	}
	
	internal virtual Label lblVBitRateUnit3Gpp {
		get { return this._lblVBitRateUnit3Gpp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblVBitRateUnit3Gpp = value; }
	}
	
	internal virtual Label lblAFrequencyUnit3Gpp {
		get { return this._lblAFrequencyUnit3Gpp; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblAFrequencyUnit3Gpp = value; }
	}
	
	internal virtual Label lblChannel_3GPP {
		get { return this._lblChannel_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblChannel_3GPP = value; }
	}
	
	internal virtual Label lblAudioBitRates_3GPP {
		get { return this._lblAudioBitRates_3GPP; }
		
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
		set { this._lblAudioBitRates_3GPP = value; }
	}

	private Label _lblFrameRateValue_VCDNTSC;
	private Label _lblVideoCompressorName_VCDNTSC;
	private Label _lblVideoCompressor_VCDNTSC;
	private Label _lblVideoHeader_VCDNTSC;
	private Label _lblHeader_VCDNTSC;
	private GroupBox _gbxAudioProperties;
	private ComboBox _cboAudioBitrate_MPEG1;
	private Label _lblDimensionHdr_Mpeg1Custom;
	private Label _lblBitRateUnitMpeg1;
	private TableLayoutPanel _tbpnlSettingInfo;
	private GroupBox _gbxVideoProperties;
	private Panel _pnlTopHdr_Ogg;
	private Panel _pnlTopHdr_MpegVcd;
	private Panel _pnlTopHdr_Mp3;
	private Panel _pnlTopHdr_M4a;
	private Panel _pnlTopHdr_Wav;
	private Panel _pnlTopHdr_Mpeg1Custom;
	private Panel _pnlTopHdr_AVI;
	private Panel _pnlAMRSettings;
	private Label _lblCompressors_AMR;
	private Label _lblBitrateUnitAMR;
	private Label _lblFrequency_AMR;
	private Label _lblFreqUnitAMR;
	private Label _lblChannels_AMR;
	private Label _lblBitRates_AMR;
	private Label _lblMono_AMR;
	private Label _lblHeader_AMR;
	private Panel _pnlTopHdr_Amr;
	private GroupBox _gbxTopSeparator_AMR;
	private GroupBox _gbxCompSettings_AMR;
	private Panel _pnlWMFSettings;
	private Label _lblVideoProfile;
	private Label _lblHeader_WMF;
	private Panel _pnlTopHdrWMF;
	private GroupBox _gbxTopSeparator_WMF;
	private Panel _pnl3GPPSettings;
	private Panel _pnlTopHdr_3gp;
	private GroupBox _gbxTopSeparator_3gp;
	private Label _lblHeader_3GPP;
	private GroupBox _gbxCompressorSettings_3GPP;
	private Label _lblVFrameRateUnit3Gpp;
	private ComboBox _cboAudioBitRates_3GPP;
	private RadioButton _rbtnMono_3GPP;
	private ComboBox _cboVideoBitRates_3GPP;
	private RadioButton _rbtnStereo_3GPP;
	private ComboBox _cboFrameRate_3GPP;
	private ComboBox _cboFrequency_3GPP;
	private Label _lblAudio_3GPP;
	private GroupBox _gbxAudioLine_3GPP;
	private ComboBox _cboAudioCompressors_3GPP;
	private ComboBox _cboVideoCompressors_3GPP;
	private GroupBox _gbxVideoLine_3GPP;
	private Label _lblFrequency_3GPP;
	private Label _lblAudioCompressors_3GPP;
	private Label _lblBitRateUnit3Gpp;
	private Label _lblVBitRateUnit3Gpp;
	private Label _lblAFrequencyUnit3Gpp;
	private Label _lblChannel_3GPP;
	private Label _lblAudioBitRates_3GPP;
}
