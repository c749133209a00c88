' Exposes device register fields as overridable UShort properties, each backed by a private pvt_
' cache and tied to one register group through a matching Read_ and Write_ method pair. A getter
' refreshes the group from the device when IoInterface is open, raises a read notification and
' returns the cache. A setter optionally refreshes the group first, stores the new value, writes
' the group when the interface is open and raises PropertyChanged. Properties that share a
' Read_/Write_ pair share that round trip, so the read, assign, write order matters for every
' sibling in the group. With the interface closed, each property behaves as a plain cached field
' that still raises both notifications.
Imports System.ComponentModel


Partial Public Class F5701
    Implements INotifyPropertyChanged


    ''' <summary> Gets or sets the TX_RFVGA_EN. </summary>
    Public Overridable Property TX_RFVGA_EN As UShort
        Get
            ' Every get goes to the device while the interface is open, so reading all five
            ' TX_RFVGA properties one after another costs five Read_TX_RFVGA calls. The refresh
            ' comes before the return so the getter hands back what the device holds rather than
            ' the last value set.
            If IoInterface.IsOpen Then Me.Read_TX_RFVGA()
            ' Raised on every get, whether the interface is open or not, and before the value is
            ' returned. NotifyPropertyRead is this class's own hook; INotifyPropertyChanged
            ' defines only the PropertyChanged event.
            Me.NotifyPropertyRead("TX_RFVGA_EN")
            ' With IoInterface closed this is simply the last value set or read, with no device
            ' access at all.
            Return Me.pvt_TX_RFVGA_EN
        End Get
        Set(value As UShort)
            ' The pre-read comes before the assignment because Read_TX_RFVGA is what the getters
            ' rely on to refresh this cache; run after the assignment, it could replace the value
            ' about to be written. It is gated on READ_MODIFY_WRITE alone, not on
            ' IoInterface.IsOpen. With the flag off, Write_TX_RFVGA runs with the sibling caches
            ' exactly as they were last read or set.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_RFVGA()
            ' No range check or masking happens here, so any UShort from 0 to 65535 is cached
            ' exactly as given.
            Me.pvt_TX_RFVGA_EN = value
            ' With the interface closed the value stays only in the cache. It reaches the device
            ' only through a later Write_TX_RFVGA, for example one triggered by setting any
            ' property of this group while the interface is open.
            If IoInterface.IsOpen Then Me.Write_TX_RFVGA()
            ' Fires after the write, even when the value is unchanged or nothing was written.
            ' Bound listeners therefore see every assignment, not only real changes.
            Me.NotifyPropertyChanged("TX_RFVGA_EN")
        End Set
    End Property

    ''' <summary> TX_RFVGA_RDAMP. </summary>
    Public Overridable Property TX_RFVGA_RDAMP As UShort
        Get
            ' Same Read_TX_RFVGA call as TX_RFVGA_EN; one pair of methods serves all five TX_RFVGA
            ' properties.
            If IoInterface.IsOpen Then Me.Read_TX_RFVGA()
            Me.NotifyPropertyRead("TX_RFVGA_RDAMP")
            Return Me.pvt_TX_RFVGA_RDAMP
        End Get
        Set(value As UShort)
            ' Example with READ_MODIFY_WRITE True and the interface open: setting TX_RFVGA_RDAMP
            ' to 2 calls Read_TX_RFVGA, stores 2, calls Write_TX_RFVGA, then raises
            ' PropertyChanged for TX_RFVGA_RDAMP only. The other four properties raise nothing,
            ' even if the read changed their caches.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_RFVGA()
            Me.pvt_TX_RFVGA_RDAMP = value
            If IoInterface.IsOpen Then Me.Write_TX_RFVGA()
            Me.NotifyPropertyChanged("TX_RFVGA_RDAMP")
        End Set
    End Property

    ''' <summary> TX_RFVGA_PT_PT2_BG. </summary>
    Public Overridable Property TX_RFVGA_PT_PT2_BG As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_RFVGA()
            Me.NotifyPropertyRead("TX_RFVGA_PT_PT2_BG")
            Return Me.pvt_TX_RFVGA_PT_PT2_BG
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_RFVGA()
            Me.pvt_TX_RFVGA_PT_PT2_BG = value
            If IoInterface.IsOpen Then Me.Write_TX_RFVGA()
            Me.NotifyPropertyChanged("TX_RFVGA_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> TX_RFVGA_VCASC. </summary>
    Public Overridable Property TX_RFVGA_VCASC As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_RFVGA()
            Me.NotifyPropertyRead("TX_RFVGA_VCASC")
            Return Me.pvt_TX_RFVGA_VCASC
        End Get
        Set(value As UShort)
            ' The setter sequence is the same for every property here: optional read, store,
            ' write, notify. An override of one property must keep that order, or the group write
            ' can carry a stale or overwritten value.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_RFVGA()
            Me.pvt_TX_RFVGA_VCASC = value
            If IoInterface.IsOpen Then Me.Write_TX_RFVGA()
            Me.NotifyPropertyChanged("TX_RFVGA_VCASC")
        End Set
    End Property

    ''' <summary> TX_RFVGA_BIAS. </summary>
    Public Overridable Property TX_RFVGA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_RFVGA()
            Me.NotifyPropertyRead("TX_RFVGA_BIAS")
            Return Me.pvt_TX_RFVGA_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_RFVGA()
            Me.pvt_TX_RFVGA_BIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_RFVGA()
            Me.NotifyPropertyChanged("TX_RFVGA_BIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the TX_PA_OUT_MATCH2. </summary>
    Public Overridable Property TX_PA_OUT_MATCH2 As UShort
        Get
            ' TX_PA_OUT_MATCH2 goes through the TX_MIX_BIAS pair rather than a pair of its own. It
            ' therefore shares each device round trip with the seven TX_IFPPF and TX_MXR
            ' properties that follow.
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_PA_OUT_MATCH2")
            Return Me.pvt_TX_PA_OUT_MATCH2
        End Get
        Set(value As UShort)
            ' With READ_MODIFY_WRITE off, setting this property and then TX_MXR_CTUNE makes two
            ' Write_TX_MIX_BIAS calls. Neither call is preceded by a refresh of the other caches
            ' in the group.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_PA_OUT_MATCH2 = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_PA_OUT_MATCH2")
        End Set
    End Property

    ''' <summary> TX_IFPPF_CTUNE. </summary>
    Public Overridable Property TX_IFPPF_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_IFPPF_CTUNE")
            Return Me.pvt_TX_IFPPF_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_IFPPF_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_IFPPF_CTUNE")
        End Set
    End Property

    ''' <summary> TX_MXR_VCASC. </summary>
    Public Overridable Property TX_MXR_VCASC As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXR_VCASC")
            Return Me.pvt_TX_MXR_VCASC
        End Get
        Set(value As UShort)
            ' Eight properties depend on Read_TX_MIX_BIAS and Write_TX_MIX_BIAS. This makes it the
            ' largest group here, and the one where a stale sibling cache is most likely when the
            ' pre-read is disabled.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXR_VCASC = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXR_VCASC")
        End Set
    End Property

    ''' <summary> TX_MXR_PT_PT2_BG. </summary>
    Public Overridable Property TX_MXR_PT_PT2_BG As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXR_PT_PT2_BG")
            Return Me.pvt_TX_MXR_PT_PT2_BG
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXR_PT_PT2_BG = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXR_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> TX_MXR_CTUNE. </summary>
    Public Overridable Property TX_MXR_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXR_CTUNE")
            Return Me.pvt_TX_MXR_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXR_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXR_CTUNE")
        End Set
    End Property

    ''' <summary> TX_MXR_RTUNE. </summary>
    Public Overridable Property TX_MXR_RTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXR_RTUNE")
            Return Me.pvt_TX_MXR_RTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXR_RTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXR_RTUNE")
        End Set
    End Property

    ''' <summary> TX_MXRI_BIAS. </summary>
    Public Overridable Property TX_MXRI_BIAS As UShort
        Get
            ' TX_MXRI_BIAS and TX_MXRQ_BIAS are separate caches that go through one
            ' Write_TX_MIX_BIAS. Setting both while open sends two writes, and the first is made
            ' before the TX_MXRQ_BIAS cache changes.
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXRI_BIAS")
            Return Me.pvt_TX_MXRI_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXRI_BIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXRI_BIAS")
        End Set
    End Property

    ''' <summary> TX_MXRQ_BIAS. </summary>
    Public Overridable Property TX_MXRQ_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_MIX_BIAS()
            Me.NotifyPropertyRead("TX_MXRQ_BIAS")
            Return Me.pvt_TX_MXRQ_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_MIX_BIAS()
            Me.pvt_TX_MXRQ_BIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_MIX_BIAS()
            Me.NotifyPropertyChanged("TX_MXRQ_BIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TX_LODRV_BIAS. </summary>
    Public Overridable Property RSV_TX_LODRV_BIAS As UShort
        Get
            ' Starts the TX_LODRV_BIAS group of seven properties, this RSV_ field among them, all
            ' served by Read_TX_LODRV_BIAS and Write_TX_LODRV_BIAS.
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("RSV_TX_LODRV_BIAS")
            Return Me.pvt_RSV_TX_LODRV_BIAS
        End Get
        Set(value As UShort)
            ' RSV_TX_LODRV_BIAS is handled exactly like the named fields. It is cached, written
            ' and announced with no extra condition.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_RSV_TX_LODRV_BIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("RSV_TX_LODRV_BIAS")
        End Set
    End Property

    ''' <summary> TX_LO_PT_PT2_BG. </summary>
    Public Overridable Property TX_LO_PT_PT2_BG As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LO_PT_PT2_BG")
            Return Me.pvt_TX_LO_PT_PT2_BG
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LO_PT_PT2_BG = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LO_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> TX_LODRV_CTUNEQ. </summary>
    Public Overridable Property TX_LODRV_CTUNEQ As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LODRV_CTUNEQ")
            Return Me.pvt_TX_LODRV_CTUNEQ
        End Get
        Set(value As UShort)
            ' TX_LODRV_CTUNEQ and TX_LODRV_CTUNEI are separate caches in the same group. Tuning
            ' both while open costs two group writes, and with READ_MODIFY_WRITE on, two reads as
            ' well.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LODRV_CTUNEQ = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LODRV_CTUNEQ")
        End Set
    End Property

    ''' <summary> TX_LODRV_VCASC. </summary>
    Public Overridable Property TX_LODRV_VCASC As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LODRV_VCASC")
            Return Me.pvt_TX_LODRV_VCASC
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LODRV_VCASC = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LODRV_VCASC")
        End Set
    End Property

    ''' <summary> TX_LODRV_CTUNEI. </summary>
    Public Overridable Property TX_LODRV_CTUNEI As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LODRV_CTUNEI")
            Return Me.pvt_TX_LODRV_CTUNEI
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LODRV_CTUNEI = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LODRV_CTUNEI")
        End Set
    End Property

    ''' <summary> TX_LODRV_QBIAS. </summary>
    Public Overridable Property TX_LODRV_QBIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LODRV_QBIAS")
            Return Me.pvt_TX_LODRV_QBIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LODRV_QBIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LODRV_QBIAS")
        End Set
    End Property

    ''' <summary> TX_LODRV_IBIAS. </summary>
    Public Overridable Property TX_LODRV_IBIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_LODRV_BIAS()
            Me.NotifyPropertyRead("TX_LODRV_IBIAS")
            Return Me.pvt_TX_LODRV_IBIAS
        End Get
        Set(value As UShort)
            ' Last of the seven TX_LODRV_BIAS properties. The next property switches to the
            ' TX_QDAC pair, so nothing set from there on touches this group.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_LODRV_BIAS()
            Me.pvt_TX_LODRV_IBIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_LODRV_BIAS()
            Me.NotifyPropertyChanged("TX_LODRV_IBIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TX_QDAC. </summary>
    Public Overridable Property RSV_TX_QDAC As UShort
        Get
            ' Starts the TX_QDAC group of five properties: this RSV_ field, TX_LO_VCM_RANGE,
            ' TX_DAC_VCM_CMN, TX_DACQ_VCM and TX_DACQ. All of them share Read_TX_QDAC and
            ' Write_TX_QDAC.
            If IoInterface.IsOpen Then Me.Read_TX_QDAC()
            Me.NotifyPropertyRead("RSV_TX_QDAC")
            Return Me.pvt_RSV_TX_QDAC
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_QDAC()
            Me.pvt_RSV_TX_QDAC = value
            If IoInterface.IsOpen Then Me.Write_TX_QDAC()
            Me.NotifyPropertyChanged("RSV_TX_QDAC")
        End Set
    End Property

    ''' <summary> TX_LO_VCM_RANGE. </summary>
    Public Overridable Property TX_LO_VCM_RANGE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_QDAC()
            Me.NotifyPropertyRead("TX_LO_VCM_RANGE")
            Return Me.pvt_TX_LO_VCM_RANGE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_QDAC()
            Me.pvt_TX_LO_VCM_RANGE = value
            If IoInterface.IsOpen Then Me.Write_TX_QDAC()
            Me.NotifyPropertyChanged("TX_LO_VCM_RANGE")
        End Set
    End Property

    ''' <summary> TX_DAC_VCM_CMN. </summary>
    Public Overridable Property TX_DAC_VCM_CMN As UShort
        Get
            ' TX_DAC_VCM_CMN belongs to the TX_QDAC group only. Nothing here links it to the
            ' TX_IDAC pair, so setting it performs no TX_IDAC access.
            If IoInterface.IsOpen Then Me.Read_TX_QDAC()
            Me.NotifyPropertyRead("TX_DAC_VCM_CMN")
            Return Me.pvt_TX_DAC_VCM_CMN
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_QDAC()
            Me.pvt_TX_DAC_VCM_CMN = value
            If IoInterface.IsOpen Then Me.Write_TX_QDAC()
            Me.NotifyPropertyChanged("TX_DAC_VCM_CMN")
        End Set
    End Property

    ''' <summary> TX_DACQ_VCM. </summary>
    Public Overridable Property TX_DACQ_VCM As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_QDAC()
            Me.NotifyPropertyRead("TX_DACQ_VCM")
            Return Me.pvt_TX_DACQ_VCM
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_QDAC()
            Me.pvt_TX_DACQ_VCM = value
            If IoInterface.IsOpen Then Me.Write_TX_QDAC()
            Me.NotifyPropertyChanged("TX_DACQ_VCM")
        End Set
    End Property

    ''' <summary> TX_DACQ. </summary>
    Public Overridable Property TX_DACQ As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_QDAC()
            Me.NotifyPropertyRead("TX_DACQ")
            Return Me.pvt_TX_DACQ
        End Get
        Set(value As UShort)
            ' Example with the interface closed: setting TX_DACQ to 5 skips Write_TX_QDAC and
            ' still raises PropertyChanged. A following get returns 5 from the cache. If
            ' READ_MODIFY_WRITE is on, Read_TX_QDAC is still called before the store.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_QDAC()
            Me.pvt_TX_DACQ = value
            If IoInterface.IsOpen Then Me.Write_TX_QDAC()
            Me.NotifyPropertyChanged("TX_DACQ")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TX_IDAC. </summary>
    Public Overridable Property RSV_TX_IDAC As UShort
        Get
            ' Starts the TX_IDAC group of three properties: RSV_TX_IDAC, TX_DACI_VCM and TX_DACI.
            ' They are served by Read_TX_IDAC and Write_TX_IDAC.
            If IoInterface.IsOpen Then Me.Read_TX_IDAC()
            Me.NotifyPropertyRead("RSV_TX_IDAC")
            Return Me.pvt_RSV_TX_IDAC
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_IDAC()
            Me.pvt_RSV_TX_IDAC = value
            If IoInterface.IsOpen Then Me.Write_TX_IDAC()
            Me.NotifyPropertyChanged("RSV_TX_IDAC")
        End Set
    End Property

    ''' <summary> TX_DACI_VCM. </summary>
    Public Overridable Property TX_DACI_VCM As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_IDAC()
            Me.NotifyPropertyRead("TX_DACI_VCM")
            Return Me.pvt_TX_DACI_VCM
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_IDAC()
            Me.pvt_TX_DACI_VCM = value
            If IoInterface.IsOpen Then Me.Write_TX_IDAC()
            Me.NotifyPropertyChanged("TX_DACI_VCM")
        End Set
    End Property

    ''' <summary> TX_DACI. </summary>
    Public Overridable Property TX_DACI As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_IDAC()
            Me.NotifyPropertyRead("TX_DACI")
            Return Me.pvt_TX_DACI
        End Get
        Set(value As UShort)
            ' Setting TX_DACI while open touches only the TX_IDAC pair. The TX_QDAC caches are
            ' neither read nor written, so the DACI and DACQ settings go out in separate calls.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_IDAC()
            Me.pvt_TX_DACI = value
            If IoInterface.IsOpen Then Me.Write_TX_IDAC()
            Me.NotifyPropertyChanged("TX_DACI")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TX_SPARE. </summary>
    Public Overridable Property RSV_TX_SPARE As UShort
        Get
            ' RSV_TX_SPARE is the only property here that uses Read_TX_SPARE and Write_TX_SPARE. A
            ' get or set of it involves no other cache defined in these properties.
            If IoInterface.IsOpen Then Me.Read_TX_SPARE()
            Me.NotifyPropertyRead("RSV_TX_SPARE")
            Return Me.pvt_RSV_TX_SPARE
        End Get
        Set(value As UShort)
            ' The pre-read still runs whenever READ_MODIFY_WRITE is on, even though no other
            ' property here shares this pair.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_SPARE()
            Me.pvt_RSV_TX_SPARE = value
            If IoInterface.IsOpen Then Me.Write_TX_SPARE()
            Me.NotifyPropertyChanged("RSV_TX_SPARE")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TX_VGA. </summary>
    Public Overridable Property RSV_TX_VGA As UShort
        Get
            ' Starts the TX_VGA group of six properties: this RSV_ field, the four TXVGA1_/TXVGA2_
            ' CTUNE properties and TXVGA_BIAS. All go through Read_TX_VGA and Write_TX_VGA.
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("RSV_TX_VGA")
            Return Me.pvt_RSV_TX_VGA
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_RSV_TX_VGA = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("RSV_TX_VGA")
        End Set
    End Property

    ''' <summary> Gets or sets the TXVGA2_SEC_CTUNE. </summary>
    Public Overridable Property TXVGA2_SEC_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("TXVGA2_SEC_CTUNE")
            Return Me.pvt_TXVGA2_SEC_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_TXVGA2_SEC_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("TXVGA2_SEC_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXVGA2_PRI_CTUNE. </summary>
    Public Overridable Property TXVGA2_PRI_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("TXVGA2_PRI_CTUNE")
            Return Me.pvt_TXVGA2_PRI_CTUNE
        End Get
        Set(value As UShort)
            ' The four CTUNE properties each trigger their own Write_TX_VGA while open. Setting
            ' all four costs four writes, plus four reads if READ_MODIFY_WRITE is on.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_TXVGA2_PRI_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("TXVGA2_PRI_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXVGA1_SEC_CTUNE. </summary>
    Public Overridable Property TXVGA1_SEC_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("TXVGA1_SEC_CTUNE")
            Return Me.pvt_TXVGA1_SEC_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_TXVGA1_SEC_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("TXVGA1_SEC_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXVGA1_PRI_CTUNE. </summary>
    Public Overridable Property TXVGA1_PRI_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("TXVGA1_PRI_CTUNE")
            Return Me.pvt_TXVGA1_PRI_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_TXVGA1_PRI_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("TXVGA1_PRI_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXVGA_BIAS. </summary>
    Public Overridable Property TXVGA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_TX_VGA()
            Me.NotifyPropertyRead("TXVGA_BIAS")
            Return Me.pvt_TXVGA_BIAS
        End Get
        Set(value As UShort)
            ' TXVGA_BIAS shares the TX_VGA round trip with the CTUNE properties. Changing it while
            ' READ_MODIFY_WRITE is off writes the group with whatever the CTUNE caches last held.
            If Me.READ_MODIFY_WRITE Then Me.Read_TX_VGA()
            Me.pvt_TXVGA_BIAS = value
            If IoInterface.IsOpen Then Me.Write_TX_VGA()
            Me.NotifyPropertyChanged("TXVGA_BIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_RXLO_CT. </summary>
    Public Overridable Property RSV_RXLO_CT As UShort
        Get
            ' Starts the RXLO_CT group of seven properties, served by Read_RXLO_CT and
            ' Write_RXLO_CT.
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RSV_RXLO_CT")
            Return Me.pvt_RSV_RXLO_CT
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RSV_RXLO_CT = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RSV_RXLO_CT")
        End Set
    End Property

    ''' <summary> RXLO_BUF_CASC. </summary>
    Public Overridable Property RXLO_BUF_CASC As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_BUF_CASC")
            Return Me.pvt_RXLO_BUF_CASC
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_BUF_CASC = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_BUF_CASC")
        End Set
    End Property

    ''' <summary> RXLO_BUF_PT_PT2_BG. </summary>
    Public Overridable Property RXLO_BUF_PT_PT2_BG As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_BUF_PT_PT2_BG")
            Return Me.pvt_RXLO_BUF_PT_PT2_BG
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_BUF_PT_PT2_BG = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_BUF_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> RXLO_MULT_PT_PT2_BG. </summary>
    Public Overridable Property RXLO_MULT_PT_PT2_BG As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_MULT_PT_PT2_BG")
            Return Me.pvt_RXLO_MULT_PT_PT2_BG
        End Get
        Set(value As UShort)
            ' RXLO_BUF_PT_PT2_BG and RXLO_MULT_PT_PT2_BG are distinct caches in the same RXLO_CT
            ' group. The TX_ properties with similar names go through entirely separate pairs.
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_MULT_PT_PT2_BG = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_MULT_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> RXLO_CH_BIAS. </summary>
    Public Overridable Property RXLO_CH_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_CH_BIAS")
            Return Me.pvt_RXLO_CH_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_CH_BIAS = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_CH_BIAS")
        End Set
    End Property

    ''' <summary> RXLO_VGA_CTRL. </summary>
    Public Overridable Property RXLO_VGA_CTRL As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_VGA_CTRL")
            Return Me.pvt_RXLO_VGA_CTRL
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_VGA_CTRL = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_VGA_CTRL")
        End Set
    End Property

    ''' <summary> RXLO_CT_4X. </summary>
    Public Overridable Property RXLO_CT_4X As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_CT()
            Me.NotifyPropertyRead("RXLO_CT_4X")
            Return Me.pvt_RXLO_CT_4X
        End Get
        Set(value As UShort)
            ' Last of the RXLO_CT group. The RXLO_ properties that follow are split across the
            ' RXLO_BIAS and RXLO_SPARE pairs, not this one.
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_CT()
            Me.pvt_RXLO_CT_4X = value
            If IoInterface.IsOpen Then Me.Write_RXLO_CT()
            Me.NotifyPropertyChanged("RXLO_CT_4X")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_RXLO_BIAS. </summary>
    Public Overridable Property RSV_RXLO_BIAS As UShort
        Get
            ' Starts the RXLO_BIAS group of six properties, served by Read_RXLO_BIAS and
            ' Write_RXLO_BIAS.
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RSV_RXLO_BIAS")
            Return Me.pvt_RSV_RXLO_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RSV_RXLO_BIAS = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RSV_RXLO_BIAS")
        End Set
    End Property

    ''' <summary> RXLO_VGA_BIAS. </summary>
    Public Overridable Property RXLO_VGA_BIAS As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RXLO_VGA_BIAS")
            Return Me.pvt_RXLO_VGA_BIAS
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RXLO_VGA_BIAS = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RXLO_VGA_BIAS")
        End Set
    End Property

    ''' <summary> RXLO_BIAS_BUF. </summary>
    Public Overridable Property RXLO_BIAS_BUF As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RXLO_BIAS_BUF")
            Return Me.pvt_RXLO_BIAS_BUF
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RXLO_BIAS_BUF = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RXLO_BIAS_BUF")
        End Set
    End Property

    ''' <summary> RXLO_BIAS_BUF_10G. </summary>
    Public Overridable Property RXLO_BIAS_BUF_10G As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RXLO_BIAS_BUF_10G")
            Return Me.pvt_RXLO_BIAS_BUF_10G
        End Get
        Set(value As UShort)
            ' RXLO_BIAS_BUF and RXLO_BIAS_BUF_10G are separate caches. Setting one leaves the
            ' other's cached value as last read or set, unless the pre-read refreshes it first.
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RXLO_BIAS_BUF_10G = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RXLO_BIAS_BUF_10G")
        End Set
    End Property

    ''' <summary> RXLO_BIAS_2X. </summary>
    Public Overridable Property RXLO_BIAS_2X As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RXLO_BIAS_2X")
            Return Me.pvt_RXLO_BIAS_2X
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RXLO_BIAS_2X = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RXLO_BIAS_2X")
        End Set
    End Property

    ''' <summary> RXLO_BIAS_4X. </summary>
    Public Overridable Property RXLO_BIAS_4X As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_BIAS()
            Me.NotifyPropertyRead("RXLO_BIAS_4X")
            Return Me.pvt_RXLO_BIAS_4X
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_BIAS()
            Me.pvt_RXLO_BIAS_4X = value
            If IoInterface.IsOpen Then Me.Write_RXLO_BIAS()
            Me.NotifyPropertyChanged("RXLO_BIAS_4X")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_RXLO_SPARE. </summary>
    Public Overridable Property RSV_RXLO_SPARE As UShort
        Get
            ' Starts the RXLO_SPARE group of four properties: this RSV_ field, RXLO_MULT_CTUNE,
            ' RXLO_VGA_CTUNE and RXLO_BIAS_INBUFF.
            If IoInterface.IsOpen Then Me.Read_RXLO_SPARE()
            Me.NotifyPropertyRead("RSV_RXLO_SPARE")
            Return Me.pvt_RSV_RXLO_SPARE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_SPARE()
            Me.pvt_RSV_RXLO_SPARE = value
            If IoInterface.IsOpen Then Me.Write_RXLO_SPARE()
            Me.NotifyPropertyChanged("RSV_RXLO_SPARE")
        End Set
    End Property

    ''' <summary> RXLO_MULT_CTUNE. </summary>
    Public Overridable Property RXLO_MULT_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_SPARE()
            Me.NotifyPropertyRead("RXLO_MULT_CTUNE")
            Return Me.pvt_RXLO_MULT_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_SPARE()
            Me.pvt_RXLO_MULT_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_RXLO_SPARE()
            Me.NotifyPropertyChanged("RXLO_MULT_CTUNE")
        End Set
    End Property

    ''' <summary> RXLO_VGA_CTUNE. </summary>
    Public Overridable Property RXLO_VGA_CTUNE As UShort
        Get
            If IoInterface.IsOpen Then Me.Read_RXLO_SPARE()
            Me.NotifyPropertyRead("RXLO_VGA_CTUNE")
            Return Me.pvt_RXLO_VGA_CTUNE
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_SPARE()
            Me.pvt_RXLO_VGA_CTUNE = value
            If IoInterface.IsOpen Then Me.Write_RXLO_SPARE()
            Me.NotifyPropertyChanged("RXLO_VGA_CTUNE")
        End Set
    End Property

    ''' <summary> RXLO_BIAS_INBUFF. </summary>
    Public Overridable Property RXLO_BIAS_INBUFF As UShort
        Get
            ' RXLO_BIAS_INBUFF is refreshed and written through the RXLO_SPARE pair, not through
            ' Read_RXLO_BIAS. Setting properties of the RXLO_BIAS group never touches its cache.
            If IoInterface.IsOpen Then Me.Read_RXLO_SPARE()
            Me.NotifyPropertyRead("RXLO_BIAS_INBUFF")
            Return Me.pvt_RXLO_BIAS_INBUFF
        End Get
        Set(value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_RXLO_SPARE()
            Me.pvt_RXLO_BIAS_INBUFF = value
            If IoInterface.IsOpen Then Me.Write_RXLO_SPARE()
            Me.NotifyPropertyChanged("RXLO_BIAS_INBUFF")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TXLO_CT. </summary>
    Public Overridable Property RSV_TXLO_CT As UShort
        Get
            ' RSV_TXLO_CT is the only property here on the TXLO_CT pair, so each get performs one
            ' Read_TXLO_CT while the interface is open.
            If IoInterface.IsOpen Then Me.Read_TXLO_CT()
            Me.NotifyPropertyRead("RSV_TXLO_CT")
            Return Me.pvt_RSV_TXLO_CT
        End Get
        Set(value As UShort)
            ' As in every setter here, the pre-read depends only on READ_MODIFY_WRITE, while the
            ' write below also requires an open interface.
            If Me.READ_MODIFY_WRITE Then Me.Read_TXLO_CT()
            Me.pvt_RSV_TXLO_CT = value
            If IoInterface.IsOpen Then Me.Write_TXLO_CT()
            ' Raised after the optional write, just as in every other setter, so a listener
            ' reacting to it sees the cache already updated.
            Me.NotifyPropertyChanged("RSV_TXLO_CT")
        End Set
    End Property


End Class
