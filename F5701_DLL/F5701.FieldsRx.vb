' Exposes the RX and TX bias, tuning and reserved fields of F5701 as UShort properties, each
' backed by a pvt_ field and tied to a shared pair of methods such as Read_RX_MIX_BIAS and
' Write_RX_MIX_BIAS. Every getter calls its pair's read when IoInterface is open, raises
' NotifyPropertyRead and returns the stored field. Every setter calls the read first when
' READ_MODIFY_WRITE is set, stores the value, calls the write when IoInterface is open and then
' raises NotifyPropertyChanged. Properties that share a pair do I/O through the same two methods,
' so touching any one of them reads or writes through that pair. Option Strict On makes callers
' convert wider numbers to UShort explicitly.
Option Strict On

Partial Public Class F5701

    ''' <summary>
    ''' First of six properties routed through Read_RX_LNA2_BIAS and Write_RX_LNA2_BIAS. All six
    ''' follow the same get and set steps, so a change to the order or the guards here should be
    ''' matched in its siblings and in every other pair in this class.
    ''' </summary>
    Public Overridable Property RSV_RX_LNA2_BIAS() As UShort
        Get
            ' The read runs only when the interface is open. When it is closed the getter does no
            ' I/O and returns whatever pvt_RSV_RX_LNA2_BIAS last held, which may be a value set
            ' while offline.
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            ' Raised on every get, open or closed, after any read and before the return, so a
            ' listener runs once per access even when nothing was fetched.
            NotifyPropertyRead("RSV_RX_LNA2_BIAS")
            ' The value returned is the field as it stands after the read call, not a separate
            ' return value from that call.
            Return pvt_RSV_RX_LNA2_BIAS
        End Get
        Set(ByVal value As UShort)
            ' Unlike the write below, this read is gated only by READ_MODIFY_WRITE and not by
            ' IoInterface.IsOpen, so with the flag set the read is called even when the interface
            ' is closed.
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            ' The assignment comes after the read, so anything that read loads into this field is
            ' replaced by the caller's value rather than the other way round. Swapping these two
            ' lines would let the read discard the new value.
            pvt_RSV_RX_LNA2_BIAS = value
            ' With the interface closed the new value stays only in the field and the write is
            ' skipped. Write_RX_LNA2_BIAS takes no argument, so it works from state it reads
            ' itself rather than from value.
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            ' Raised after the write attempt and whether or not the interface is open, so a
            ' listener cannot tell from this event alone that the value reached the hardware.
            NotifyPropertyChanged("RSV_RX_LNA2_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Shares the LNA2 pair with the five properties around it. Reading RX_SEL and then
    ''' RX_LNA2_CTUNE with the interface open calls Read_RX_LNA2_BIAS twice, once per get.
    ''' </summary>
    Public Overridable Property RX_SEL() As UShort
        Get
            ' Same read as the other LNA2 getters; there is no caching across gets, so each access
            ' repeats it.
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            NotifyPropertyRead("RX_SEL")
            Return pvt_RX_SEL
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE set, one set here costs one read plus one write of the LNA2
            ' pair when the interface is open.
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            pvt_RX_SEL = value
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            NotifyPropertyChanged("RX_SEL")
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as RSV_RX_LNA2_BIAS; the value is stored as given, with no range check or
    ''' masking in this setter.
    ''' </summary>
    Public Overridable Property RX_LNA2_CTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            NotifyPropertyRead("RX_LNA2_CTUNE")
            Return pvt_RX_LNA2_CTUNE
        End Get
        Set(ByVal value As UShort)
            ' The read happens before the new value is stored, so sibling LNA2 properties can pick
            ' up fresh values before the shared write runs.
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            pvt_RX_LNA2_CTUNE = value
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            NotifyPropertyChanged("RX_LNA2_CTUNE")
        End Set
    End Property

    ''' <summary>
    ''' Another LNA2 field; an override can change one accessor without affecting the shared read
    ''' and write methods the others call.
    ''' </summary>
    Public Overridable Property RX_LNA2_RTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            NotifyPropertyRead("RX_LNA2_RTUNE")
            Return pvt_RX_LNA2_RTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            pvt_RX_LNA2_RTUNE = value
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            NotifyPropertyChanged("RX_LNA2_RTUNE")
        End Set
    End Property

    ''' <summary>
    ''' Same LNA2 pair. Setting several LNA2 properties one after another issues one
    ''' Write_RX_LNA2_BIAS per set, not one combined write.
    ''' </summary>
    Public Overridable Property RX_LNA2_CASC_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            NotifyPropertyRead("RX_LNA2_CASC_BIAS")
            Return pvt_RX_LNA2_CASC_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            pvt_RX_LNA2_CASC_BIAS = value
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            NotifyPropertyChanged("RX_LNA2_CASC_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Carries the same name as the read and write methods it calls, but is still only one of the
    ''' six fields that go through them.
    ''' </summary>
    Public Overridable Property RX_LNA2_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LNA2_BIAS()
            NotifyPropertyRead("RX_LNA2_BIAS")
            Return pvt_RX_LNA2_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LNA2_BIAS()
            pvt_RX_LNA2_BIAS = value
            If IoInterface.IsOpen Then Write_RX_LNA2_BIAS()
            NotifyPropertyChanged("RX_LNA2_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' First of five properties routed through Read_RX_MIX_BIAS and Write_RX_MIX_BIAS; it follows
    ''' the same get and set steps as the LNA2 group.
    ''' </summary>
    Public Overridable Property RSV_RX_MIX_BIAS() As UShort
        Get
            ' With the interface open each get repeats this read; with it closed the cached
            ' pvt_RSV_RX_MIX_BIAS is returned unchanged.
            If IoInterface.IsOpen Then Read_RX_MIX_BIAS()
            NotifyPropertyRead("RSV_RX_MIX_BIAS")
            Return pvt_RSV_RX_MIX_BIAS
        End Get
        Set(ByVal value As UShort)
            ' Runs with the flag alone, independent of the open state checked on the next write
            ' line.
            If READ_MODIFY_WRITE Then Read_RX_MIX_BIAS()
            pvt_RSV_RX_MIX_BIAS = value
            ' Skipped when the interface is closed; the field and the change event still update.
            If IoInterface.IsOpen Then Write_RX_MIX_BIAS()
            NotifyPropertyChanged("RSV_RX_MIX_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Mixer-pair field; NotifyPropertyRead and NotifyPropertyChanged carry the literal name
    ''' "RX_MIX_LOBIAS", so renaming the property needs the strings changed to match.
    ''' </summary>
    Public Overridable Property RX_MIX_LOBIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_BIAS()
            NotifyPropertyRead("RX_MIX_LOBIAS")
            Return pvt_RX_MIX_LOBIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_BIAS()
            pvt_RX_MIX_LOBIAS = value
            If IoInterface.IsOpen Then Write_RX_MIX_BIAS()
            NotifyPropertyChanged("RX_MIX_LOBIAS")
        End Set
    End Property

    ''' <summary>
    ''' Same MIX_BIAS pair and step order as RX_MIX_LOBIAS.
    ''' </summary>
    Public Overridable Property RX_MIX_FEED() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_BIAS()
            NotifyPropertyRead("RX_MIX_FEED")
            Return pvt_RX_MIX_FEED
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_BIAS()
            pvt_RX_MIX_FEED = value
            If IoInterface.IsOpen Then Write_RX_MIX_BIAS()
            NotifyPropertyChanged("RX_MIX_FEED")
        End Set
    End Property

    ''' <summary>
    ''' Same MIX_BIAS pair; no conversion or validation is applied between value and the field.
    ''' </summary>
    Public Overridable Property RX_MIX_PT_PT2_BG() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_BIAS()
            NotifyPropertyRead("RX_MIX_PT_PT2_BG")
            Return pvt_RX_MIX_PT_PT2_BG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_BIAS()
            pvt_RX_MIX_PT_PT2_BG = value
            If IoInterface.IsOpen Then Write_RX_MIX_BIAS()
            NotifyPropertyChanged("RX_MIX_PT_PT2_BG")
        End Set
    End Property

    ''' <summary>
    ''' Named like its read and write methods, yet it is one of five fields using them, not a
    ''' whole-group value.
    ''' </summary>
    Public Overridable Property RX_MIX_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_BIAS()
            NotifyPropertyRead("RX_MIX_BIAS")
            Return pvt_RX_MIX_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_BIAS()
            pvt_RX_MIX_BIAS = value
            If IoInterface.IsOpen Then Write_RX_MIX_BIAS()
            NotifyPropertyChanged("RX_MIX_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' First of five properties using Read_RX_MIX_DAC and Write_RX_MIX_DAC; the read-before-assign
    ''' order matters here for the same reason as in the LNA2 group.
    ''' </summary>
    Public Overridable Property RSV_RX_MIX_DAC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_DAC()
            NotifyPropertyRead("RSV_RX_MIX_DAC")
            Return pvt_RSV_RX_MIX_DAC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_DAC()
            pvt_RSV_RX_MIX_DAC = value
            If IoInterface.IsOpen Then Write_RX_MIX_DAC()
            NotifyPropertyChanged("RSV_RX_MIX_DAC")
        End Set
    End Property

    ''' <summary>
    ''' Shares the MIX_DAC pair. A set with READ_MODIFY_WRITE on and the interface open makes two
    ''' calls: one read, then one write.
    ''' </summary>
    Public Overridable Property RX_DAC_VCM_RANGE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_DAC()
            NotifyPropertyRead("RX_DAC_VCM_RANGE")
            Return pvt_RX_DAC_VCM_RANGE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_DAC()
            pvt_RX_DAC_VCM_RANGE = value
            If IoInterface.IsOpen Then Write_RX_MIX_DAC()
            NotifyPropertyChanged("RX_DAC_VCM_RANGE")
        End Set
    End Property

    ''' <summary>
    ''' Same MIX_DAC pair and pattern; the event name string must stay equal to the property name.
    ''' </summary>
    Public Overridable Property RX_DAC_VCM_CMN() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_DAC()
            NotifyPropertyRead("RX_DAC_VCM_CMN")
            Return pvt_RX_DAC_VCM_CMN
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_DAC()
            pvt_RX_DAC_VCM_CMN = value
            If IoInterface.IsOpen Then Write_RX_MIX_DAC()
            NotifyPropertyChanged("RX_DAC_VCM_CMN")
        End Set
    End Property

    ''' <summary>
    ''' Same MIX_DAC pair; getting this property with the interface open performs the read again
    ''' even if a sibling was just read.
    ''' </summary>
    Public Overridable Property RX_MIX_DAC_VCM() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_DAC()
            NotifyPropertyRead("RX_MIX_DAC_VCM")
            Return pvt_RX_MIX_DAC_VCM
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_DAC()
            pvt_RX_MIX_DAC_VCM = value
            If IoInterface.IsOpen Then Write_RX_MIX_DAC()
            NotifyPropertyChanged("RX_MIX_DAC_VCM")
        End Set
    End Property

    ''' <summary>
    ''' Last MIX_DAC field; shares the name of its read and write methods but is one of five fields
    ''' using them.
    ''' </summary>
    Public Overridable Property RX_MIX_DAC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_MIX_DAC()
            NotifyPropertyRead("RX_MIX_DAC")
            Return pvt_RX_MIX_DAC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_MIX_DAC()
            pvt_RX_MIX_DAC = value
            If IoInterface.IsOpen Then Write_RX_MIX_DAC()
            NotifyPropertyChanged("RX_MIX_DAC")
        End Set
    End Property

    ''' <summary>
    ''' First of seven properties using Read_RX_LODRV_BIAS and Write_RX_LODRV_BIAS, the largest RX
    ''' pair here with the VGA pair.
    ''' </summary>
    Public Overridable Property RSV_RX_LODRV_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RSV_RX_LODRV_BIAS")
            Return pvt_RSV_RX_LODRV_BIAS
        End Get
        Set(ByVal value As UShort)
            ' Refreshes through the LODRV read before this field is overwritten, when
            ' READ_MODIFY_WRITE is set.
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RSV_RX_LODRV_BIAS = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RSV_RX_LODRV_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Same LODRV pair; seven separate sets mean seven separate writes when the interface is open.
    ''' </summary>
    Public Overridable Property RX_LODRV_VCASC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_VCASC")
            Return pvt_RX_LODRV_VCASC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_VCASC = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_VCASC")
        End Set
    End Property

    ''' <summary>
    ''' Same LODRV pair and order: optional read, assign, guarded write, then change event.
    ''' </summary>
    Public Overridable Property RX_LODRV_QCTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_QCTUNE")
            Return pvt_RX_LODRV_QCTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_QCTUNE = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_QCTUNE")
        End Set
    End Property

    ''' <summary>
    ''' Paired in naming with RX_LODRV_QCTUNE but fully independent in code; each has its own pvt_
    ''' field.
    ''' </summary>
    Public Overridable Property RX_LODRV_ICTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_ICTUNE")
            Return pvt_RX_LODRV_ICTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_ICTUNE = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_ICTUNE")
        End Set
    End Property

    ''' <summary>
    ''' Same LODRV pair; the value is stored unvalidated.
    ''' </summary>
    Public Overridable Property RX_LODRV_PT_PT2_BG() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_PT_PT2_BG")
            Return pvt_RX_LODRV_PT_PT2_BG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_PT_PT2_BG = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_PT_PT2_BG")
        End Set
    End Property

    ''' <summary>
    ''' Same LODRV pair; the getter reads only when the interface is open.
    ''' </summary>
    Public Overridable Property RX_LODRV_QBIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_QBIAS")
            Return pvt_RX_LODRV_QBIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_QBIAS = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_QBIAS")
        End Set
    End Property

    ''' <summary>
    ''' Last LODRV field; like its siblings, it raises the change event even if the write was
    ''' skipped.
    ''' </summary>
    Public Overridable Property RX_LODRV_IBIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LODRV_BIAS()
            NotifyPropertyRead("RX_LODRV_IBIAS")
            Return pvt_RX_LODRV_IBIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LODRV_BIAS()
            pvt_RX_LODRV_IBIAS = value
            If IoInterface.IsOpen Then Write_RX_LODRV_BIAS()
            NotifyPropertyChanged("RX_LODRV_IBIAS")
        End Set
    End Property

    ''' <summary>
    ''' First of three properties using Read_RX_LOPPF_DAC and Write_RX_LOPPF_DAC, following the
    ''' shared get and set steps.
    ''' </summary>
    Public Overridable Property RSV_RX_LOPPF_DAC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LOPPF_DAC()
            NotifyPropertyRead("RSV_RX_LOPPF_DAC")
            Return pvt_RSV_RX_LOPPF_DAC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LOPPF_DAC()
            pvt_RSV_RX_LOPPF_DAC = value
            If IoInterface.IsOpen Then Write_RX_LOPPF_DAC()
            NotifyPropertyChanged("RSV_RX_LOPPF_DAC")
        End Set
    End Property

    ''' <summary>
    ''' Same LOPPF pair; READ_MODIFY_WRITE triggers the read before the field changes.
    ''' </summary>
    Public Overridable Property RX_LOPPF_DAC_VCM() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LOPPF_DAC()
            NotifyPropertyRead("RX_LOPPF_DAC_VCM")
            Return pvt_RX_LOPPF_DAC_VCM
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LOPPF_DAC()
            pvt_RX_LOPPF_DAC_VCM = value
            If IoInterface.IsOpen Then Write_RX_LOPPF_DAC()
            NotifyPropertyChanged("RX_LOPPF_DAC_VCM")
        End Set
    End Property

    ''' <summary>
    ''' Last LOPPF field; shares its name with the pair's methods but is one of three fields using
    ''' them.
    ''' </summary>
    Public Overridable Property RX_LOPPF_DAC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_LOPPF_DAC()
            NotifyPropertyRead("RX_LOPPF_DAC")
            Return pvt_RX_LOPPF_DAC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_LOPPF_DAC()
            pvt_RX_LOPPF_DAC = value
            If IoInterface.IsOpen Then Write_RX_LOPPF_DAC()
            NotifyPropertyChanged("RX_LOPPF_DAC")
        End Set
    End Property

    ''' <summary>
    ''' First of three properties using Read_RX_PPF and Write_RX_PPF.
    ''' </summary>
    Public Overridable Property RSV_RX_PPF() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_PPF()
            NotifyPropertyRead("RSV_RX_PPF")
            Return pvt_RSV_RX_PPF
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_PPF()
            pvt_RSV_RX_PPF = value
            If IoInterface.IsOpen Then Write_RX_PPF()
            NotifyPropertyChanged("RSV_RX_PPF")
        End Set
    End Property

    ''' <summary>
    ''' Same PPF pair; CTUNE2 and CTUNE1 have separate fields and separate events.
    ''' </summary>
    Public Overridable Property RX_IFPPF_CTUNE2() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_PPF()
            NotifyPropertyRead("RX_IFPPF_CTUNE2")
            Return pvt_RX_IFPPF_CTUNE2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_PPF()
            pvt_RX_IFPPF_CTUNE2 = value
            If IoInterface.IsOpen Then Write_RX_PPF()
            NotifyPropertyChanged("RX_IFPPF_CTUNE2")
        End Set
    End Property

    ''' <summary>
    ''' Same PPF pair and order as RX_IFPPF_CTUNE2.
    ''' </summary>
    Public Overridable Property RX_IFPPF_CTUNE1() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_PPF()
            NotifyPropertyRead("RX_IFPPF_CTUNE1")
            Return pvt_RX_IFPPF_CTUNE1
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_PPF()
            pvt_RX_IFPPF_CTUNE1 = value
            If IoInterface.IsOpen Then Write_RX_PPF()
            NotifyPropertyChanged("RX_IFPPF_CTUNE1")
        End Set
    End Property

    ''' <summary>
    ''' The only property here using Read_RX_SPARE and Write_RX_SPARE; it still follows the full
    ''' read, assign, write and notify order.
    ''' </summary>
    Public Overridable Property RSV_RX_SPARE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_SPARE()
            NotifyPropertyRead("RSV_RX_SPARE")
            Return pvt_RSV_RX_SPARE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_SPARE()
            pvt_RSV_RX_SPARE = value
            If IoInterface.IsOpen Then Write_RX_SPARE()
            NotifyPropertyChanged("RSV_RX_SPARE")
        End Set
    End Property

    ''' <summary>
    ''' First of seven properties using Read_RX_VGA and Write_RX_VGA.
    ''' </summary>
    Public Overridable Property RSV_RX_VGA() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RSV_RX_VGA")
            Return pvt_RSV_RX_VGA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RSV_RX_VGA = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RSV_RX_VGA")
        End Set
    End Property

    ''' <summary>
    ''' Same VGA pair; each get with the interface open reads again through Read_RX_VGA.
    ''' </summary>
    Public Overridable Property RXVGA2_CTUNE_SEC() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA2_CTUNE_SEC")
            Return pvt_RXVGA2_CTUNE_SEC
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA2_CTUNE_SEC = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA2_CTUNE_SEC")
        End Set
    End Property

    ''' <summary>
    ''' Same VGA pair; the value goes into the field before the guarded write.
    ''' </summary>
    Public Overridable Property RXVGA2_CTUNE_PRI() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA2_CTUNE_PRI")
            Return pvt_RXVGA2_CTUNE_PRI
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA2_CTUNE_PRI = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA2_CTUNE_PRI")
        End Set
    End Property

    ''' <summary>
    ''' Same VGA pair; the change event fires even when Write_RX_VGA is skipped.
    ''' </summary>
    Public Overridable Property RXVGA1_CTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA1_CTUNE")
            Return pvt_RXVGA1_CTUNE
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA1_CTUNE = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA1_CTUNE")
        End Set
    End Property

    ''' <summary>
    ''' Same VGA pair and pattern as RXVGA2_CTUNE_SEC.
    ''' </summary>
    Public Overridable Property RXVGA2_PT_PT2() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA2_PT_PT2")
            Return pvt_RXVGA2_PT_PT2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA2_PT_PT2 = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA2_PT_PT2")
        End Set
    End Property

    ''' <summary>
    ''' Same VGA pair; separate field and event name from RXVGA2_PT_PT2.
    ''' </summary>
    Public Overridable Property RXVGA1_PT_PT2() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA1_PT_PT2")
            Return pvt_RXVGA1_PT_PT2
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA1_PT_PT2 = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA1_PT_PT2")
        End Set
    End Property

    ''' <summary>
    ''' Last VGA field; it shares the pair's read and write with six siblings.
    ''' </summary>
    Public Overridable Property RXVGA_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_RX_VGA()
            NotifyPropertyRead("RXVGA_BIAS")
            Return pvt_RXVGA_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_RX_VGA()
            pvt_RXVGA_BIAS = value
            If IoInterface.IsOpen Then Write_RX_VGA()
            NotifyPropertyChanged("RXVGA_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' First of eight properties using Read_TX_PA_BIAS and Write_TX_PA_BIAS, the largest pair in
    ''' this class; the get and set steps match the RX properties.
    ''' </summary>
    Public Overridable Property RSV_TX_PA_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("RSV_TX_PA_BIAS")
            Return pvt_RSV_TX_PA_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_RSV_TX_PA_BIAS = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("RSV_TX_PA_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair; READ_MODIFY_WRITE reads before assigning.
    ''' </summary>
    Public Overridable Property TX_PA_RFFB_CTRL() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_RFFB_CTRL")
            Return pvt_TX_PA_RFFB_CTRL
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_RFFB_CTRL = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_RFFB_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair; the value is stored as given.
    ''' </summary>
    Public Overridable Property TX_PA_BG_PT() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_BG_PT")
            Return pvt_TX_PA_BG_PT
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_BG_PT = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_BG_PT")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair and order as TX_PA_RFFB_CTRL.
    ''' </summary>
    Public Overridable Property TX_PA_OUT_MATCH() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_OUT_MATCH")
            Return pvt_TX_PA_OUT_MATCH
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_OUT_MATCH = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_OUT_MATCH")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair; a get with the interface open repeats the read.
    ''' </summary>
    Public Overridable Property TX_PA_CASC_CAP() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_CASC_CAP")
            Return pvt_TX_PA_CASC_CAP
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_CASC_CAP = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_CASC_CAP")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair; the change event fires after the write attempt.
    ''' </summary>
    Public Overridable Property TX_PA_CASC_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_CASC_BIAS")
            Return pvt_TX_PA_CASC_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_CASC_BIAS = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_CASC_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_PA pair; separate from TX_PA_BIAS, with its own pvt_ field.
    ''' </summary>
    Public Overridable Property TX_PA_BIAS_R() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_BIAS_R")
            Return pvt_TX_PA_BIAS_R
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_BIAS_R = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_BIAS_R")
        End Set
    End Property

    ''' <summary>
    ''' Last TX_PA field; shares the name of its read and write methods but is one of eight using
    ''' them.
    ''' </summary>
    Public Overridable Property TX_PA_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_PA_BIAS()
            NotifyPropertyRead("TX_PA_BIAS")
            Return pvt_TX_PA_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_PA_BIAS()
            pvt_TX_PA_BIAS = value
            If IoInterface.IsOpen Then Write_TX_PA_BIAS()
            NotifyPropertyChanged("TX_PA_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' First of six properties using Read_TX_DRV_BIAS and Write_TX_DRV_BIAS; this pair has no RSV_
    ''' property among the shown ones.
    ''' </summary>
    Public Overridable Property TX_DRV_PT_PT2_BG() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_DRV_PT_PT2_BG")
            Return pvt_TX_DRV_PT_PT2_BG
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_DRV_PT_PT2_BG = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_DRV_PT_PT2_BG")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_DRV pair; a set costs one read and one write when the flag is set and the interface
    ''' is open.
    ''' </summary>
    Public Overridable Property TX_DRV_INTER_MATCH() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_DRV_INTER_MATCH")
            Return pvt_TX_DRV_INTER_MATCH
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_DRV_INTER_MATCH = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_DRV_INTER_MATCH")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_DRV pair and order as TX_DRV_INTER_MATCH.
    ''' </summary>
    Public Overridable Property TX_DRV_IN_MATCH() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_DRV_IN_MATCH")
            Return pvt_TX_DRV_IN_MATCH
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_DRV_IN_MATCH = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_DRV_IN_MATCH")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_DRV pair; the value is stored unvalidated.
    ''' </summary>
    Public Overridable Property TX_DRV_CASC_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_DRV_CASC_BIAS")
            Return pvt_TX_DRV_CASC_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_DRV_CASC_BIAS = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_DRV_CASC_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Same TX_DRV pair; named like the pair's methods but one of six fields using them.
    ''' </summary>
    Public Overridable Property TX_DRV_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_DRV_BIAS")
            Return pvt_TX_DRV_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_DRV_BIAS = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_DRV_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' Goes through the TX_DRV pair, not a pair of its own, so getting or setting it does I/O
    ''' through Read_TX_DRV_BIAS and Write_TX_DRV_BIAS.
    ''' </summary>
    Public Overridable Property TX_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_DRV_BIAS()
            NotifyPropertyRead("TX_BIAS")
            Return pvt_TX_BIAS
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_DRV_BIAS()
            pvt_TX_BIAS = value
            If IoInterface.IsOpen Then Write_TX_DRV_BIAS()
            NotifyPropertyChanged("TX_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' The only property here using Read_TX_RFVGA and Write_TX_RFVGA; it follows the same optional
    ''' read, assign, guarded write and notify order as every other property in this class.
    ''' </summary>
    Public Overridable Property RSV_TX_RFVGA() As UShort
        Get
            If IoInterface.IsOpen Then Read_TX_RFVGA()
            NotifyPropertyRead("RSV_TX_RFVGA")
            Return pvt_RSV_TX_RFVGA
        End Get
        Set(ByVal value As UShort)
            If READ_MODIFY_WRITE Then Read_TX_RFVGA()
            pvt_RSV_TX_RFVGA = value
            If IoInterface.IsOpen Then Write_TX_RFVGA()
            NotifyPropertyChanged("RSV_TX_RFVGA")
        End Set
    End Property

End Class
