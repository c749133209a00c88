' Exposes individual register fields of the F5701 device as UShort properties, grouped by the
' register each one maps to: MBIAS, SENS_CTRL, PDET_SW_CTRL, CHIP_ID, BIST, CRC_RESULT, ADC_SEL,
' ADC_CTRL and ADC_CLK. Every getter here calls its group's Read_ method while IoInterface is
' open, raises NotifyPropertyRead and returns its pvt_ backing field. Every setter optionally
' calls the same Read_ method when READ_MODIFY_WRITE is set, stores the value, calls the group's
' Write_ method while the interface is open, and then raises NotifyPropertyChanged. The pvt_
' fields are the state shared by all properties of one register, so the read, assign, write order
' in each setter decides which values of the sibling fields go out with a write. With the
' interface closed, the properties only cache values and raise notifications.
Option Strict On
Option Explicit On

Imports System.ComponentModel

Partial Public Class F5701
#Region " Register Access Properties"

    ''' <summary>
    ''' First of the five fields served by Read_MBIAS and Write_MBIAS in this file. Like every
    ''' property here it is Overridable, so a derived class can replace the I/O pattern below for a
    ''' single field without touching the others.
    ''' </summary>
    Public Overridable Property SCTAT_EN() As UShort
        Get
            ' The device is read on each get while the interface is open, so reading all five
            ' MBIAS fields in a row costs five Read_MBIAS calls. With the interface closed, no I/O
            ' happens and the last cached value is returned.
            If Me.IoInterface.IsOpen Then Me.Read_MBIAS()
            ' Fires on every get, whether or not a hardware read took place, so listeners see
            ' cache reads as well as device reads.
            Me.NotifyPropertyRead("SCTAT_EN")
            Return Me.pvt_SCTAT_EN
        End Get
        Set(ByVal value As UShort)
            ' The optional read comes before the assignment. If Read_MBIAS reloads the MBIAS
            ' backing fields, the siblings get current device values, and only this field is then
            ' overridden by the caller. Swapping these two lines would let the read overwrite the
            ' value just assigned.
            If Me.READ_MODIFY_WRITE Then Me.Read_MBIAS()
            ' No masking or range check is done here. Any UShort from 0 to 65535 is stored as
            ' given, and how many of its bits reach the device is up to Write_MBIAS.
            Me.pvt_SCTAT_EN = value
            ' Write_MBIAS takes no argument, so what it sends comes from the class's cached state.
            ' That state includes the other four MBIAS fields as they stand after the optional
            ' read. When READ_MODIFY_WRITE is off, those siblings carry whatever the cache last
            ' held, for example a value set earlier while the interface was closed.
            If Me.IoInterface.IsOpen Then Me.Write_MBIAS()
            ' Raised after the write attempt even when the new value equals the old one or nothing
            ' was written. No equality check guards either the write or the notification.
            Me.NotifyPropertyChanged("SCTAT_EN")
        End Set
    End Property

    ''' <summary>
    ''' Uses the same MBIAS pattern. Setting it calls Write_MBIAS, which draws on the cached
    ''' SCTAT_EN, PTADJ, VBG_SEL and MBIAS_EN values too, so a stale cache for those fields goes out
    ''' along with this one.
    ''' </summary>
    Public Overridable Property PTAT2_SLOPE() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_MBIAS()
            Me.NotifyPropertyRead("PTAT2_SLOPE")
            Return Me.pvt_PTAT2_SLOPE
        End Get
        Set(ByVal value As UShort)
            ' Keeps the read-then-assign order shared by every setter in this file, so this
            ' field's new value survives any refresh that Read_MBIAS performs.
            If Me.READ_MODIFY_WRITE Then Me.Read_MBIAS()
            Me.pvt_PTAT2_SLOPE = value
            If Me.IoInterface.IsOpen Then Me.Write_MBIAS()
            Me.NotifyPropertyChanged("PTAT2_SLOPE")
        End Set
    End Property

    ''' <summary>
    ''' MBIAS field, with the same get and set sequence as SCTAT_EN.
    ''' </summary>
    Public Overridable Property PTADJ() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_MBIAS()
            Me.NotifyPropertyRead("PTADJ")
            Return Me.pvt_PTADJ
        End Get
        Set(ByVal value As UShort)
            ' As in the other MBIAS setters, READ_MODIFY_WRITE decides whether the siblings are
            ' refreshed before this value is stored and written.
            If Me.READ_MODIFY_WRITE Then Me.Read_MBIAS()
            Me.pvt_PTADJ = value
            If Me.IoInterface.IsOpen Then Me.Write_MBIAS()
            Me.NotifyPropertyChanged("PTADJ")
        End Set
    End Property

    ''' <summary>
    ''' MBIAS field. Read-only access is the same as for the others: one Read_MBIAS per get while
    ''' the interface is open.
    ''' </summary>
    Public Overridable Property VBG_SEL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_MBIAS()
            Me.NotifyPropertyRead("VBG_SEL")
            Return Me.pvt_VBG_SEL
        End Get
        Set(ByVal value As UShort)
            ' With READ_MODIFY_WRITE on and the interface open, one set costs two transfers:
            ' Read_MBIAS here, then Write_MBIAS two lines below.
            If Me.READ_MODIFY_WRITE Then Me.Read_MBIAS()
            Me.pvt_VBG_SEL = value
            If Me.IoInterface.IsOpen Then Me.Write_MBIAS()
            Me.NotifyPropertyChanged("VBG_SEL")
        End Set
    End Property

    ''' <summary>
    ''' Last of the five MBIAS fields in this file. Several fields of this group can be changed with
    ''' less I/O by turning READ_MODIFY_WRITE off after one explicit read, at the cost of relying on
    ''' the cache for the siblings.
    ''' </summary>
    Public Overridable Property MBIAS_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_MBIAS()
            Me.NotifyPropertyRead("MBIAS_EN")
            Return Me.pvt_MBIAS_EN
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_MBIAS()
            Me.pvt_MBIAS_EN = value
            ' Skipped when the interface is closed, so a value set offline stays only in
            ' pvt_MBIAS_EN until some later Write_MBIAS call, triggered by any MBIAS setter, sends
            ' it.
            If Me.IoInterface.IsOpen Then Me.Write_MBIAS()
            Me.NotifyPropertyChanged("MBIAS_EN")
        End Set
    End Property

    ''' <summary>
    ''' First of the nine fields served by Read_SENS_CTRL and Write_SENS_CTRL. Despite its name it
    ''' has a full setter and behaves exactly like the other fields of the group.
    ''' </summary>
    Public Overridable Property RSV_SENS_CTRL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("RSV_SENS_CTRL")
            Return Me.pvt_RSV_SENS_CTRL
        End Get
        Set(ByVal value As UShort)
            ' The pre-read refreshes the cached SENS_CTRL fields before this one is replaced.
            ' Without it, Write_SENS_CTRL would resend the other eight fields from whatever the
            ' cache last held.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_RSV_SENS_CTRL = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("RSV_SENS_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field with the standard pattern. Each get issues its own Read_SENS_CTRL while the
    ''' interface is open.
    ''' </summary>
    Public Overridable Property TSCORE_SEL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("TSCORE_SEL")
            Return Me.pvt_TSCORE_SEL
        End Get
        Set(ByVal value As UShort)
            ' Read before assign, so the caller's value is not overwritten by the refresh.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_TSCORE_SEL = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("TSCORE_SEL")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field. Setting it rewrites the group through Write_SENS_CTRL, which also carries
    ''' the cached TSENS_CHOPPER_EN and TSCORE_SEL values.
    ''' </summary>
    Public Overridable Property TSENS_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("TSENS_EN")
            Return Me.pvt_TSENS_EN
        End Get
        Set(ByVal value As UShort)
            ' Same gating as every setter: the read depends on READ_MODIFY_WRITE, and the write
            ' below depends on IoInterface.IsOpen.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_TSENS_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("TSENS_EN")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field. The stored UShort is not range-checked here. Fitting it into its bit field
    ''' is left to Write_SENS_CTRL.
    ''' </summary>
    Public Overridable Property PD_BIAS_BUF_PROF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("PD_BIAS_BUF_PROF")
            Return Me.pvt_PD_BIAS_BUF_PROF
        End Get
        Set(ByVal value As UShort)
            ' Refresh step for read-modify-write. It must stay ahead of the assignment on the next
            ' line.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_PD_BIAS_BUF_PROF = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("PD_BIAS_BUF_PROF")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field, with the same get and set sequence as the other eight in this group.
    ''' </summary>
    Public Overridable Property PD_BIAS_BUF_CTRL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("PD_BIAS_BUF_CTRL")
            Return Me.pvt_PD_BIAS_BUF_CTRL
        End Get
        Set(ByVal value As UShort)
            ' Pre-read before modification, as for the other SENS_CTRL setters.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_PD_BIAS_BUF_CTRL = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("PD_BIAS_BUF_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field. A get raises NotifyPropertyRead even when the interface is closed and the
    ''' cached value is returned.
    ''' </summary>
    Public Overridable Property PD_BIAS_PROF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("PD_BIAS_PROF")
            Return Me.pvt_PD_BIAS_PROF
        End Get
        Set(ByVal value As UShort)
            ' If this read is skipped (READ_MODIFY_WRITE off), the write below uses the cached
            ' sibling values unchanged.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_PD_BIAS_PROF = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("PD_BIAS_PROF")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property PD_BIAS_CTRL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("PD_BIAS_CTRL")
            Return Me.pvt_PD_BIAS_CTRL
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing, so only this field changes relative to the device's current
            ' contents.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_PD_BIAS_CTRL = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("PD_BIAS_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' SENS_CTRL field. Setting it with the interface closed only updates pvt_PD_BIAS_EN and raises
    ''' the change notification.
    ''' </summary>
    Public Overridable Property PD_BIAS_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("PD_BIAS_EN")
            Return Me.pvt_PD_BIAS_EN
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read, as for the rest of the group.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_PD_BIAS_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            Me.NotifyPropertyChanged("PD_BIAS_EN")
        End Set
    End Property

    ''' <summary>
    ''' Last of the nine SENS_CTRL fields in this file.
    ''' </summary>
    Public Overridable Property TSENS_CHOPPER_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_SENS_CTRL()
            Me.NotifyPropertyRead("TSENS_CHOPPER_EN")
            Return Me.pvt_TSENS_CHOPPER_EN
        End Get
        Set(ByVal value As UShort)
            ' As elsewhere, the assignment follows the read so the refresh cannot undo the
            ' caller's value.
            If Me.READ_MODIFY_WRITE Then Me.Read_SENS_CTRL()
            Me.pvt_TSENS_CHOPPER_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_SENS_CTRL()
            ' Notification follows the write, so a handler that reads a SENS_CTRL property sees
            ' the value after it was sent, not before.
            Me.NotifyPropertyChanged("TSENS_CHOPPER_EN")
        End Set
    End Property

    ''' <summary>
    ''' First of the seven fields served by Read_PDET_SW_CTRL and Write_PDET_SW_CTRL. It is
    ''' read/write like the rest of the group.
    ''' </summary>
    Public Overridable Property RSV_PDET_SW_CTRL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("RSV_PDET_SW_CTRL")
            Return Me.pvt_RSV_PDET_SW_CTRL
        End Get
        Set(ByVal value As UShort)
            ' Refreshes the six sibling PDET_SW_CTRL fields before this one is replaced, so the
            ' following write carries their device values rather than stale cache.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_RSV_PDET_SW_CTRL = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("RSV_PDET_SW_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' PDET_SW_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property RXSW_BIAS() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("RXSW_BIAS")
            Return Me.pvt_RXSW_BIAS
        End Get
        Set(ByVal value As UShort)
            ' Read before assign; reversing the order would let the refresh overwrite the new
            ' value.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_RXSW_BIAS = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("RXSW_BIAS")
        End Set
    End Property

    ''' <summary>
    ''' PDET_SW_CTRL field named as it stands. It follows the same get and set pattern as its
    ''' siblings.
    ''' </summary>
    Public Overridable Property RSV_PDET_SW_CTRL_7_11() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("RSV_PDET_SW_CTRL_7_11")
            Return Me.pvt_RSV_PDET_SW_CTRL_7_11
        End Get
        Set(ByVal value As UShort)
            ' Same read-modify-write gating as the other PDET_SW_CTRL setters.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_RSV_PDET_SW_CTRL_7_11 = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("RSV_PDET_SW_CTRL_7_11")
        End Set
    End Property

    ''' <summary>
    ''' PDET_SW_CTRL field. Setting it also resends the cached TX_PDET_RANGE, TX_PDET_AMPEN and
    ''' TX_PDET_EN values through Write_PDET_SW_CTRL.
    ''' </summary>
    Public Overridable Property TX_PDET_ATEST() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("TX_PDET_ATEST")
            Return Me.pvt_TX_PDET_ATEST
        End Get
        Set(ByVal value As UShort)
            ' Pre-read for read-modify-write.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_TX_PDET_ATEST = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("TX_PDET_ATEST")
        End Set
    End Property

    ''' <summary>
    ''' PDET_SW_CTRL field. The value is stored unmasked, so fitting it into its bit width happens
    ''' only in Write_PDET_SW_CTRL.
    ''' </summary>
    Public Overridable Property TX_PDET_RANGE() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("TX_PDET_RANGE")
            Return Me.pvt_TX_PDET_RANGE
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing, as for the rest of this group.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_TX_PDET_RANGE = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("TX_PDET_RANGE")
        End Set
    End Property

    ''' <summary>
    ''' PDET_SW_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property TX_PDET_AMPEN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("TX_PDET_AMPEN")
            Return Me.pvt_TX_PDET_AMPEN
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read keeping sibling fields current.
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_TX_PDET_AMPEN = value
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("TX_PDET_AMPEN")
        End Set
    End Property

    ''' <summary>
    ''' Last of the seven PDET_SW_CTRL fields in this file.
    ''' </summary>
    Public Overridable Property TX_PDET_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_PDET_SW_CTRL()
            Me.NotifyPropertyRead("TX_PDET_EN")
            Return Me.pvt_TX_PDET_EN
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_PDET_SW_CTRL()
            Me.pvt_TX_PDET_EN = value
            ' Skipped while the interface is closed. The value then waits in pvt_TX_PDET_EN until
            ' the next Write_PDET_SW_CTRL from any setter of this group.
            If Me.IoInterface.IsOpen Then Me.Write_PDET_SW_CTRL()
            Me.NotifyPropertyChanged("TX_PDET_EN")
        End Set
    End Property

    ''' <summary>
    ''' First of five read-only fields filled by Read_CHIP_ID. There is no setter and no Write_
    ''' call, so callers cannot change these values through this file.
    ''' </summary>
    Public Overridable ReadOnly Property ID_CLASS() As UShort
        Get
            ' Each get rereads the chip ID while the interface is open, so reading all five ID
            ' fields issues five Read_CHIP_ID calls. When the interface is closed, whatever
            ' pvt_ID_CLASS last held is returned.
            If Me.IoInterface.IsOpen Then Me.Read_CHIP_ID()
            Me.NotifyPropertyRead("ID_CLASS")
            Return Me.pvt_ID_CLASS
        End Get
    End Property

    ''' <summary>
    ''' Read-only CHIP_ID field with the same get sequence as ID_CLASS.
    ''' </summary>
    Public Overridable ReadOnly Property ID_FREQ() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_CHIP_ID()
            Me.NotifyPropertyRead("ID_FREQ")
            Return Me.pvt_ID_FREQ
        End Get
    End Property

    ''' <summary>
    ''' Read-only CHIP_ID field.
    ''' </summary>
    Public Overridable ReadOnly Property BASE_REV() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_CHIP_ID()
            Me.NotifyPropertyRead("BASE_REV")
            Return Me.pvt_BASE_REV
        End Get
    End Property

    ''' <summary>
    ''' Read-only CHIP_ID field.
    ''' </summary>
    Public Overridable ReadOnly Property METAL_REV() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_CHIP_ID()
            Me.NotifyPropertyRead("METAL_REV")
            Return Me.pvt_METAL_REV
        End Get
    End Property

    ''' <summary>
    ''' Last of the five read-only CHIP_ID fields in this file.
    ''' </summary>
    Public Overridable ReadOnly Property VARIANTS() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_CHIP_ID()
            Me.NotifyPropertyRead("VARIANTS")
            Return Me.pvt_VARIANTS
        End Get
    End Property

    ''' <summary>
    ''' Opens the BIST group of seven fields sharing Read_BIST. This one and the next two are
    ''' read-only, while RSV_BIST_3, SRAM_CRC, SRAM_BIST and SRAM_INIT have setters.
    ''' </summary>
    Public Overridable ReadOnly Property RSV_BIST() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("RSV_BIST")
            Return Me.pvt_RSV_BIST
        End Get
    End Property

    ''' <summary>
    ''' Read-only BIST field. The property offers no way to set it, so its cached value changes
    ''' through Read_BIST calls made by the getters and by the BIST setters.
    ''' </summary>
    Public Overridable ReadOnly Property SRAM_DONE() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("SRAM_DONE")
            Return Me.pvt_SRAM_DONE
        End Get
    End Property

    ''' <summary>
    ''' Read-only BIST field with the same get sequence.
    ''' </summary>
    Public Overridable ReadOnly Property SRAM_ERR() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("SRAM_ERR")
            Return Me.pvt_SRAM_ERR
        End Get
    End Property

    ''' <summary>
    ''' Writable BIST field. Write_BIST takes no argument and works from the class's cached state,
    ''' which in this group also holds the three read-only fields above.
    ''' </summary>
    Public Overridable Property RSV_BIST_3() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("RSV_BIST_3")
            Return Me.pvt_RSV_BIST_3
        End Get
        Set(ByVal value As UShort)
            ' The pre-read matters here because the read-only BIST fields can only be refreshed by
            ' a read. With READ_MODIFY_WRITE off, the cache for them stays as of the last get.
            If Me.READ_MODIFY_WRITE Then Me.Read_BIST()
            Me.pvt_RSV_BIST_3 = value
            If Me.IoInterface.IsOpen Then Me.Write_BIST()
            Me.NotifyPropertyChanged("RSV_BIST_3")
        End Set
    End Property

    ''' <summary>
    ''' Writable BIST field with the standard pattern.
    ''' </summary>
    Public Overridable Property SRAM_CRC() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("SRAM_CRC")
            Return Me.pvt_SRAM_CRC
        End Get
        Set(ByVal value As UShort)
            ' Refresh before assign, so the new value is not replaced by the read.
            If Me.READ_MODIFY_WRITE Then Me.Read_BIST()
            Me.pvt_SRAM_CRC = value
            If Me.IoInterface.IsOpen Then Me.Write_BIST()
            Me.NotifyPropertyChanged("SRAM_CRC")
        End Set
    End Property

    ''' <summary>
    ''' Writable BIST field. A set with the interface open costs a Read_BIST (if READ_MODIFY_WRITE)
    ''' plus a Write_BIST.
    ''' </summary>
    Public Overridable Property SRAM_BIST() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("SRAM_BIST")
            Return Me.pvt_SRAM_BIST
        End Get
        Set(ByVal value As UShort)
            ' Same read-modify-write step as the other BIST setters.
            If Me.READ_MODIFY_WRITE Then Me.Read_BIST()
            Me.pvt_SRAM_BIST = value
            If Me.IoInterface.IsOpen Then Me.Write_BIST()
            Me.NotifyPropertyChanged("SRAM_BIST")
        End Set
    End Property

    ''' <summary>
    ''' Last writable BIST field in this file.
    ''' </summary>
    Public Overridable Property SRAM_INIT() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_BIST()
            Me.NotifyPropertyRead("SRAM_INIT")
            Return Me.pvt_SRAM_INIT
        End Get
        Set(ByVal value As UShort)
            ' Pre-read keeping the other six BIST fields current before this one is stored.
            If Me.READ_MODIFY_WRITE Then Me.Read_BIST()
            Me.pvt_SRAM_INIT = value
            If Me.IoInterface.IsOpen Then Me.Write_BIST()
            Me.NotifyPropertyChanged("SRAM_INIT")
        End Set
    End Property

    ''' <summary>
    ''' Sole property served by Read_CRC_RESULT in this file. It is read-only, and each get issues a
    ''' fresh read while the interface is open.
    ''' </summary>
    Public Overridable ReadOnly Property CRC_RESULT() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_CRC_RESULT()
            Me.NotifyPropertyRead("CRC_RESULT")
            Return Me.pvt_CRC_RESULT
        End Get
    End Property

    ''' <summary>
    ''' First of sixteen fields served by Read_ADC_SEL and Write_ADC_SEL in this file. Reading all
    ''' sixteen one after another issues sixteen Read_ADC_SEL calls. Setting one with
    ''' READ_MODIFY_WRITE on and the interface open issues one read and one write.
    ''' </summary>
    Public Overridable Property ADC_BG() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_BG")
            Return Me.pvt_ADC_BG
        End Get
        Set(ByVal value As UShort)
            ' Refresh of the fifteen sibling ADC_SEL fields before this one is replaced. Without
            ' it, Write_ADC_SEL would resend them from the cache.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_BG = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_BG")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_PT2() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_PT2")
            Return Me.pvt_ADC_PT2
        End Get
        Set(ByVal value As UShort)
            ' Read before assign, so the refresh cannot overwrite the caller's value.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_PT2 = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_PT2")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field. Its get and set sequence matches ADC_BG.
    ''' </summary>
    Public Overridable Property ADC_PT() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_PT")
            Return Me.pvt_ADC_PT
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_PT = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_PT")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field. No check prevents this field and other ADC_SEL fields from being set
    ''' together, so any exclusivity among them is left to callers and the device.
    ''' </summary>
    Public Overridable Property ADC_RXDACM() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_RXDACM")
            Return Me.pvt_ADC_RXDACM
        End Get
        Set(ByVal value As UShort)
            ' Same pre-read as the rest of the group.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_RXDACM = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_RXDACM")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_RXDACP() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_RXDACP")
            Return Me.pvt_ADC_RXDACP
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_RXDACP = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_RXDACP")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field. The UShort is stored unmasked, and Write_ADC_SEL decides what reaches the
    ''' device.
    ''' </summary>
    Public Overridable Property ADC_DVDD_BY_4() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_DVDD_BY_4")
            Return Me.pvt_ADC_DVDD_BY_4
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_DVDD_BY_4 = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_DVDD_BY_4")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_VDD_BY_5() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_VDD_BY_5")
            Return Me.pvt_ADC_VDD_BY_5
        End Get
        Set(ByVal value As UShort)
            ' Read before assign, as in every setter in this file.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_VDD_BY_5 = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_VDD_BY_5")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field. Each set triggers Write_ADC_SEL, which carries all cached ADC_SEL fields, not
    ''' only this one.
    ''' </summary>
    Public Overridable Property ADC_TSENS() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TSENS")
            Return Me.pvt_ADC_TSENS
        End Get
        Set(ByVal value As UShort)
            ' Pre-read keeping the cached sibling fields current.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TSENS = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TSENS")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_TX_PD_HWDIFF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TX_PD_HWDIFF")
            Return Me.pvt_ADC_TX_PD_HWDIFF
        End Get
        Set(ByVal value As UShort)
            ' Same read-modify-write gating.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TX_PD_HWDIFF = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TX_PD_HWDIFF")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field.
    ''' </summary>
    Public Overridable Property ADC_RXLO_PDREF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_RXLO_PDREF")
            Return Me.pvt_ADC_RXLO_PDREF
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_RXLO_PDREF = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_RXLO_PDREF")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_TXLO_PDREF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TXLO_PDREF")
            Return Me.pvt_ADC_TXLO_PDREF
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TXLO_PDREF = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TXLO_PDREF")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field.
    ''' </summary>
    Public Overridable Property ADC_TX_PDREF() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TX_PDREF")
            Return Me.pvt_ADC_TX_PDREF
        End Get
        Set(ByVal value As UShort)
            ' Read before assign.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TX_PDREF = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TX_PDREF")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field. Note that AOUT_SEL and AOUT_EN live in ADC_CTRL, so changing them goes
    ''' through a different Read_ and Write_ pair.
    ''' </summary>
    Public Overridable Property ADC_AOUT() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_AOUT")
            Return Me.pvt_ADC_AOUT
        End Get
        Set(ByVal value As UShort)
            ' Pre-read as elsewhere in ADC_SEL.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_AOUT = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_AOUT")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_RXLO_PD() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_RXLO_PD")
            Return Me.pvt_ADC_RXLO_PD
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_RXLO_PD = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_RXLO_PD")
        End Set
    End Property

    ''' <summary>
    ''' ADC_SEL field.
    ''' </summary>
    Public Overridable Property ADC_TXLO_PD() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TXLO_PD")
            Return Me.pvt_ADC_TXLO_PD
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TXLO_PD = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TXLO_PD")
        End Set
    End Property

    ''' <summary>
    ''' Last of the sixteen ADC_SEL fields in this file.
    ''' </summary>
    Public Overridable Property ADC_TX_PD() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_SEL()
            Me.NotifyPropertyRead("ADC_TX_PD")
            Return Me.pvt_ADC_TX_PD
        End Get
        Set(ByVal value As UShort)
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_SEL()
            Me.pvt_ADC_TX_PD = value
            ' Skipped while the interface is closed, so an offline set only changes pvt_ADC_TX_PD
            ' until some later Write_ADC_SEL sends it.
            If Me.IoInterface.IsOpen Then Me.Write_ADC_SEL()
            Me.NotifyPropertyChanged("ADC_TX_PD")
        End Set
    End Property

    ''' <summary>
    ''' First of eleven fields served by Read_ADC_CTRL and Write_ADC_CTRL in this file. It has a
    ''' full setter like the rest.
    ''' </summary>
    Public Overridable Property RSV_ADC_CTRL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("RSV_ADC_CTRL")
            Return Me.pvt_RSV_ADC_CTRL
        End Get
        Set(ByVal value As UShort)
            ' Refreshes the ten sibling ADC_CTRL fields before this one is replaced.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_RSV_ADC_CTRL = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("RSV_ADC_CTRL")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property I_TEST_EXT() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("I_TEST_EXT")
            Return Me.pvt_I_TEST_EXT
        End Get
        Set(ByVal value As UShort)
            ' Read before assign.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_I_TEST_EXT = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("I_TEST_EXT")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field.
    ''' </summary>
    Public Overridable Property PD_DIFF_MODE() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("PD_DIFF_MODE")
            Return Me.pvt_PD_DIFF_MODE
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_PD_DIFF_MODE = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("PD_DIFF_MODE")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field. The value is stored without a range check.
    ''' </summary>
    Public Overridable Property OSC_FREQ() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("OSC_FREQ")
            Return Me.pvt_OSC_FREQ
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_OSC_FREQ = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("OSC_FREQ")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property OSC_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("OSC_EN")
            Return Me.pvt_OSC_EN
        End Get
        Set(ByVal value As UShort)
            ' Same pre-read as the other ADC_CTRL setters.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_OSC_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("OSC_EN")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field paired by name with AOUT_EN below. Setting the two takes two separate setter
    ''' calls, so with the interface open the register is written twice.
    ''' </summary>
    Public Overridable Property AOUT_SEL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("AOUT_SEL")
            Return Me.pvt_AOUT_SEL
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_AOUT_SEL = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("AOUT_SEL")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property AOUT_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("AOUT_EN")
            Return Me.pvt_AOUT_EN
        End Get
        Set(ByVal value As UShort)
            ' Read before assign, keeping AOUT_SEL and the other siblings as the device holds
            ' them.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_AOUT_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("AOUT_EN")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field.
    ''' </summary>
    Public Overridable Property LSB_SEL() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("LSB_SEL")
            Return Me.pvt_LSB_SEL
        End Get
        Set(ByVal value As UShort)
            ' Refresh before storing.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_LSB_SEL = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("LSB_SEL")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field. It is a separate field from TSENS_CHOPPER_EN, which belongs to SENS_CTRL.
    ''' </summary>
    Public Overridable Property CHOPPER_EN() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("CHOPPER_EN")
            Return Me.pvt_CHOPPER_EN
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_CHOPPER_EN = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("CHOPPER_EN")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field with the standard pattern.
    ''' </summary>
    Public Overridable Property ADC_I_2X() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("ADC_I_2X")
            Return Me.pvt_ADC_I_2X
        End Get
        Set(ByVal value As UShort)
            ' Read before assign.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_ADC_I_2X = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("ADC_I_2X")
        End Set
    End Property

    ''' <summary>
    ''' ADC_CTRL field. Setting it calls Write_ADC_CTRL, which also carries the cached values of the
    ''' other ten ADC_CTRL fields. Setting the same value twice writes twice, since no equality
    ''' check is made.
    ''' </summary>
    Public Overridable Property ADC_START() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CTRL()
            Me.NotifyPropertyRead("ADC_START")
            Return Me.pvt_ADC_START
        End Get
        Set(ByVal value As UShort)
            ' Pre-read so the other ADC_CTRL fields go out with their device values rather than
            ' the cache.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CTRL()
            Me.pvt_ADC_START = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CTRL()
            Me.NotifyPropertyChanged("ADC_START")
        End Set
    End Property

    ''' <summary>
    ''' First of two fields served by Read_ADC_CLK and Write_ADC_CLK in this file.
    ''' </summary>
    Public Overridable Property RSV_ADC_CLK() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CLK()
            Me.NotifyPropertyRead("RSV_ADC_CLK")
            Return Me.pvt_RSV_ADC_CLK
        End Get
        Set(ByVal value As UShort)
            ' Refreshes ADC_AVG before this field is replaced.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CLK()
            Me.pvt_RSV_ADC_CLK = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CLK()
            Me.NotifyPropertyChanged("RSV_ADC_CLK")
        End Set
    End Property

    ''' <summary>
    ''' Second ADC_CLK field and the last property in this file.
    ''' </summary>
    Public Overridable Property ADC_AVG() As UShort
        Get
            If Me.IoInterface.IsOpen Then Me.Read_ADC_CLK()
            Me.NotifyPropertyRead("ADC_AVG")
            Return Me.pvt_ADC_AVG
        End Get
        Set(ByVal value As UShort)
            ' Read-modify-write pre-read keeping RSV_ADC_CLK current.
            If Me.READ_MODIFY_WRITE Then Me.Read_ADC_CLK()
            Me.pvt_ADC_AVG = value
            If Me.IoInterface.IsOpen Then Me.Write_ADC_CLK()
            ' Raised after the write attempt, whether or not the interface was open.
            Me.NotifyPropertyChanged("ADC_AVG")
        End Set
    End Property

#End Region
End Class
