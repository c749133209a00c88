Partial Public Class F5701
    Implements System.ComponentModel.INotifyPropertyChanged

#Region " RF_TXLO_THECUS_CONTROL Property "


    ''' <summary> Gets or sets the TXLO_BUF_CASC Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BUF_CASC Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_BUF_CASC() As UShort
        Get
            ' With the interface open, every get triggers a bus read, so reading several fields of
            ' one register costs one transfer each. With it closed, the last cached value is
            ' returned unchanged.
            If IoInterface.IsOpen Then Read_TXLO_CT()
            ' Raised whether or not the hardware was actually read.
            NotifyPropertyRead("TXLO_BUF_CASC")
            Return pvt_TXLO_BUF_CASC
        End Get
        Set(ByVal Value As UShort)
            ' Read_TXLO_CT runs before the new value is stored, so anything that read loads into
            ' the cached fields cannot overwrite the value being set. Reading after the assignment
            ' would replace the caller's value with the hardware one. This check depends only on
            ' READ_MODIFY_WRITE, not on IoInterface.IsOpen.
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_BUF_CASC = Value
            ' Write_TXLO_CT takes no argument and is shared by all six properties at SPI address
            ' 0xd, so it sends the cached fields. When the interface is closed, only the cache
            ' changes, and the value reaches the chip on a later write of this register.
            If IoInterface.IsOpen Then Write_TXLO_CT()
            ' The change notification is raised even when nothing was written to the chip, and
            ' even when the new value equals the old one.
            NotifyPropertyChanged("TXLO_BUF_CASC")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BUF_PT_PT2_BG Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BUF_PT_PT2_BG Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_BUF_PT_PT2_BG() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_CT()
            NotifyPropertyRead("TXLO_BUF_PT_PT2_BG")
            Return pvt_TXLO_BUF_PT_PT2_BG
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_BUF_PT_PT2_BG = Value
            If IoInterface.IsOpen Then Write_TXLO_CT()
            NotifyPropertyChanged("TXLO_BUF_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_MULT_PT_PT2_BG Register Bits. </summary>
    ''' <value> The numeric value of TXLO_MULT_PT_PT2_BG Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_MULT_PT_PT2_BG() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_CT()
            NotifyPropertyRead("TXLO_MULT_PT_PT2_BG")
            Return pvt_TXLO_MULT_PT_PT2_BG
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_MULT_PT_PT2_BG = Value
            If IoInterface.IsOpen Then Write_TXLO_CT()
            NotifyPropertyChanged("TXLO_MULT_PT_PT2_BG")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_CH_BIAS Register Bits. </summary>
    ''' <value> The numeric value of TXLO_CH_BIAS Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_CH_BIAS() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_CT()
            NotifyPropertyRead("TXLO_CH_BIAS")
            Return pvt_TXLO_CH_BIAS
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_CH_BIAS = Value
            If IoInterface.IsOpen Then Write_TXLO_CT()
            NotifyPropertyChanged("TXLO_CH_BIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_VGA_CTRL Register Bits. </summary>
    ''' <value> The numeric value of TXLO_VGA_CTRL Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_VGA_CTRL() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_CT()
            NotifyPropertyRead("TXLO_VGA_CTRL")
            Return pvt_TXLO_VGA_CTRL
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_VGA_CTRL = Value
            If IoInterface.IsOpen Then Write_TXLO_CT()
            NotifyPropertyChanged("TXLO_VGA_CTRL")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_CT_4X Register Bits. </summary>
    ''' <value> The numeric value of TXLO_CT_4X Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xd </remarks>
    Public Overridable Property TXLO_CT_4X() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_CT()
            NotifyPropertyRead("TXLO_CT_4X")
            Return pvt_TXLO_CT_4X
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_CT()
            pvt_TXLO_CT_4X = Value
            If IoInterface.IsOpen Then Write_TXLO_CT()
            NotifyPropertyChanged("TXLO_CT_4X")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TXLO_BIAS Register Bits. </summary>
    ''' <value> The numeric value of RSV_TXLO_BIAS Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property RSV_TXLO_BIAS() As UShort
        Get
            ' The six bias properties share Read_TXLO_BIAS and Write_TXLO_BIAS at SPI address 0xe.
            ' They follow the same read-before-assign and write-if-open order as the TXLO_CT group
            ' above.
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("RSV_TXLO_BIAS")
            Return pvt_RSV_TXLO_BIAS
        End Get
        Set(ByVal Value As UShort)
            ' The read must stay ahead of the assignment for the same reason as in TXLO_BUF_CASC.
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_RSV_TXLO_BIAS = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("RSV_TXLO_BIAS")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_VGA Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_VGA Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property TXLO_BIAS_VGA() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("TXLO_BIAS_VGA")
            Return pvt_TXLO_BIAS_VGA
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_TXLO_BIAS_VGA = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("TXLO_BIAS_VGA")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_BUF Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_BUF Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property TXLO_BIAS_BUF() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("TXLO_BIAS_BUF")
            Return pvt_TXLO_BIAS_BUF
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_TXLO_BIAS_BUF = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("TXLO_BIAS_BUF")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_BUF_10G Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_BUF_10G Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property TXLO_BIAS_BUF_10G() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("TXLO_BIAS_BUF_10G")
            Return pvt_TXLO_BIAS_BUF_10G
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_TXLO_BIAS_BUF_10G = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("TXLO_BIAS_BUF_10G")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_2X Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_2X Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property TXLO_BIAS_2X() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("TXLO_BIAS_2X")
            Return pvt_TXLO_BIAS_2X
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_TXLO_BIAS_2X = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("TXLO_BIAS_2X")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_4X Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_4X Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xe </remarks>
    Public Overridable Property TXLO_BIAS_4X() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_BIAS()
            NotifyPropertyRead("TXLO_BIAS_4X")
            Return pvt_TXLO_BIAS_4X
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_BIAS()
            pvt_TXLO_BIAS_4X = Value
            If IoInterface.IsOpen Then Write_TXLO_BIAS()
            NotifyPropertyChanged("TXLO_BIAS_4X")
        End Set
    End Property

    ''' <summary> Gets or sets the RSV_TXLO_SPARE Register Bits. </summary>
    ''' <value> The numeric value of RSV_TXLO_SPARE Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xf </remarks>
    Public Overridable Property RSV_TXLO_SPARE() As UShort
        Get
            ' The four properties at SPI address 0xf share Read_TXLO_SPARE and Write_TXLO_SPARE.
            ' Setting any one of them writes through the same register call.
            If IoInterface.IsOpen Then Read_TXLO_SPARE()
            NotifyPropertyRead("RSV_TXLO_SPARE")
            Return pvt_RSV_TXLO_SPARE
        End Get
        Set(ByVal Value As UShort)
            ' As in the other groups, the read has to precede the assignment, or the new value
            ' would be replaced by what was read.
            If READ_MODIFY_WRITE Then Read_TXLO_SPARE()
            pvt_RSV_TXLO_SPARE = Value
            If IoInterface.IsOpen Then Write_TXLO_SPARE()
            NotifyPropertyChanged("RSV_TXLO_SPARE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_MULT_CTUNE Register Bits. </summary>
    ''' <value> The numeric value of TXLO_MULT_CTUNE Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xf </remarks>
    Public Overridable Property TXLO_MULT_CTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_SPARE()
            NotifyPropertyRead("TXLO_MULT_CTUNE")
            Return pvt_TXLO_MULT_CTUNE
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_SPARE()
            pvt_TXLO_MULT_CTUNE = Value
            If IoInterface.IsOpen Then Write_TXLO_SPARE()
            NotifyPropertyChanged("TXLO_MULT_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_VGA_CTUNE Register Bits. </summary>
    ''' <value> The numeric value of TXLO_VGA_CTUNE Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xf </remarks>
    Public Overridable Property TXLO_VGA_CTUNE() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_SPARE()
            NotifyPropertyRead("TXLO_VGA_CTUNE")
            Return pvt_TXLO_VGA_CTUNE
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_SPARE()
            pvt_TXLO_VGA_CTUNE = Value
            If IoInterface.IsOpen Then Write_TXLO_SPARE()
            NotifyPropertyChanged("TXLO_VGA_CTUNE")
        End Set
    End Property

    ''' <summary> Gets or sets the TXLO_BIAS_INBUFF Register Bits. </summary>
    ''' <value> The numeric value of TXLO_BIAS_INBUFF Register Bits. </value>
    ''' <remarks> The RF TXLO device address -- SPI address 0xf </remarks>
    Public Overridable Property TXLO_BIAS_INBUFF() As UShort
        Get
            If IoInterface.IsOpen Then Read_TXLO_SPARE()
            NotifyPropertyRead("TXLO_BIAS_INBUFF")
            Return pvt_TXLO_BIAS_INBUFF
        End Get
        Set(ByVal Value As UShort)
            If READ_MODIFY_WRITE Then Read_TXLO_SPARE()
            pvt_TXLO_BIAS_INBUFF = Value
            If IoInterface.IsOpen Then Write_TXLO_SPARE()
            NotifyPropertyChanged("TXLO_BIAS_INBUFF")
        End Set
    End Property

#End Region

#Region " RF_ADC_ADC_DATA Property "

    ''' <summary> Gets the RSV_DATA_ADC_CHN_1 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x0 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_1() As UShort
        Get
            ' Channel n is fetched by Read_DATA_ADC_CHN(n) at SPI address n - 1, so channel 1 is
            ' address 0x0 and channel 16 is 0xf. These properties are read-only, so
            ' READ_MODIFY_WRITE plays no part. RSV, DONE and VALUE of one channel each trigger
            ' their own read. DONE_1 followed by VALUE_1 therefore come from two separate
            ' transfers.
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(1)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_1")
            Return pvt_RSV_DATA_ADC_CHN_1
        End Get
    End Property

    ''' <summary> Gets the DONE_1 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x0 </remarks>
    Public Overridable ReadOnly Property DONE_1() As UShort
        Get
            ' Triggers a fresh read of channel 1 independent of the one made for VALUE_1. A DONE
            ' value checked here does not guarantee that the next VALUE_1 comes from the same
            ' transfer.
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(1)
            NotifyPropertyRead("DONE_1")
            Return pvt_DONE_1
        End Get
    End Property

    ''' <summary> Gets the VALUE_1 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x0 </remarks>
    Public Overridable ReadOnly Property VALUE_1() As UShort
        Get
            ' With the interface closed, this returns whatever the last Read_DATA_ADC_CHN(1) left
            ' in the field, or the field's default if no read has happened.
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(1)
            NotifyPropertyRead("VALUE_1")
            Return pvt_VALUE_1
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_2 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x1 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_2() As UShort
        Get
            ' Same pattern as channel 1 with the index moved by one: channel 2 reads SPI address
            ' 0x1.
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(2)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_2")
            Return pvt_RSV_DATA_ADC_CHN_2
        End Get
    End Property

    ''' <summary> Gets the DONE_2 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x1 </remarks>
    Public Overridable ReadOnly Property DONE_2() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(2)
            NotifyPropertyRead("DONE_2")
            Return pvt_DONE_2
        End Get
    End Property

    ''' <summary> Gets the VALUE_2 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x1 </remarks>
    Public Overridable ReadOnly Property VALUE_2() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(2)
            NotifyPropertyRead("VALUE_2")
            Return pvt_VALUE_2
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_3 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x2 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_3() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(3)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_3")
            Return pvt_RSV_DATA_ADC_CHN_3
        End Get
    End Property

    ''' <summary> Gets the DONE_3 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x2 </remarks>
    Public Overridable ReadOnly Property DONE_3() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(3)
            NotifyPropertyRead("DONE_3")
            Return pvt_DONE_3
        End Get
    End Property

    ''' <summary> Gets the VALUE_3 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x2 </remarks>
    Public Overridable ReadOnly Property VALUE_3() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(3)
            NotifyPropertyRead("VALUE_3")
            Return pvt_VALUE_3
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_4 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x3 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_4() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(4)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_4")
            Return pvt_RSV_DATA_ADC_CHN_4
        End Get
    End Property

    ''' <summary> Gets the DONE_4 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x3 </remarks>
    Public Overridable ReadOnly Property DONE_4() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(4)
            NotifyPropertyRead("DONE_4")
            Return pvt_DONE_4
        End Get
    End Property

    ''' <summary> Gets the VALUE_4 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x3 </remarks>
    Public Overridable ReadOnly Property VALUE_4() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(4)
            NotifyPropertyRead("VALUE_4")
            Return pvt_VALUE_4
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_5 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x4 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_5() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(5)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_5")
            Return pvt_RSV_DATA_ADC_CHN_5
        End Get
    End Property

    ''' <summary> Gets the DONE_5 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x4 </remarks>
    Public Overridable ReadOnly Property DONE_5() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(5)
            NotifyPropertyRead("DONE_5")
            Return pvt_DONE_5
        End Get
    End Property

    ''' <summary> Gets the VALUE_5 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x4 </remarks>
    Public Overridable ReadOnly Property VALUE_5() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(5)
            NotifyPropertyRead("VALUE_5")
            Return pvt_VALUE_5
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_6 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x5 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_6() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(6)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_6")
            Return pvt_RSV_DATA_ADC_CHN_6
        End Get
    End Property

    ''' <summary> Gets the DONE_6 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x5 </remarks>
    Public Overridable ReadOnly Property DONE_6() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(6)
            NotifyPropertyRead("DONE_6")
            Return pvt_DONE_6
        End Get
    End Property

    ''' <summary> Gets the VALUE_6 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x5 </remarks>
    Public Overridable ReadOnly Property VALUE_6() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(6)
            NotifyPropertyRead("VALUE_6")
            Return pvt_VALUE_6
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_7 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x6 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_7() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(7)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_7")
            Return pvt_RSV_DATA_ADC_CHN_7
        End Get
    End Property

    ''' <summary> Gets the DONE_7 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x6 </remarks>
    Public Overridable ReadOnly Property DONE_7() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(7)
            NotifyPropertyRead("DONE_7")
            Return pvt_DONE_7
        End Get
    End Property

    ''' <summary> Gets the VALUE_7 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x6 </remarks>
    Public Overridable ReadOnly Property VALUE_7() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(7)
            NotifyPropertyRead("VALUE_7")
            Return pvt_VALUE_7
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_8 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x7 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_8() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(8)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_8")
            Return pvt_RSV_DATA_ADC_CHN_8
        End Get
    End Property

    ''' <summary> Gets the DONE_8 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x7 </remarks>
    Public Overridable ReadOnly Property DONE_8() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(8)
            NotifyPropertyRead("DONE_8")
            Return pvt_DONE_8
        End Get
    End Property

    ''' <summary> Gets the VALUE_8 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x7 </remarks>
    Public Overridable ReadOnly Property VALUE_8() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(8)
            NotifyPropertyRead("VALUE_8")
            Return pvt_VALUE_8
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_9 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x8 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_9() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(9)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_9")
            Return pvt_RSV_DATA_ADC_CHN_9
        End Get
    End Property

    ''' <summary> Gets the DONE_9 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x8 </remarks>
    Public Overridable ReadOnly Property DONE_9() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(9)
            NotifyPropertyRead("DONE_9")
            Return pvt_DONE_9
        End Get
    End Property

    ''' <summary> Gets the VALUE_9 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x8 </remarks>
    Public Overridable ReadOnly Property VALUE_9() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(9)
            NotifyPropertyRead("VALUE_9")
            Return pvt_VALUE_9
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_10 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x9 </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_10() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(10)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_10")
            Return pvt_RSV_DATA_ADC_CHN_10
        End Get
    End Property

    ''' <summary> Gets the DONE_10 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x9 </remarks>
    Public Overridable ReadOnly Property DONE_10() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(10)
            NotifyPropertyRead("DONE_10")
            Return pvt_DONE_10
        End Get
    End Property

    ''' <summary> Gets the VALUE_10 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0x9 </remarks>
    Public Overridable ReadOnly Property VALUE_10() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(10)
            NotifyPropertyRead("VALUE_10")
            Return pvt_VALUE_10
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_11 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xa </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_11() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(11)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_11")
            Return pvt_RSV_DATA_ADC_CHN_11
        End Get
    End Property

    ''' <summary> Gets the DONE_11 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xa </remarks>
    Public Overridable ReadOnly Property DONE_11() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(11)
            NotifyPropertyRead("DONE_11")
            Return pvt_DONE_11
        End Get
    End Property

    ''' <summary> Gets the VALUE_11 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xa </remarks>
    Public Overridable ReadOnly Property VALUE_11() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(11)
            NotifyPropertyRead("VALUE_11")
            Return pvt_VALUE_11
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_12 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xb </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_12() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(12)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_12")
            Return pvt_RSV_DATA_ADC_CHN_12
        End Get
    End Property

    ''' <summary> Gets the DONE_12 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xb </remarks>
    Public Overridable ReadOnly Property DONE_12() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(12)
            NotifyPropertyRead("DONE_12")
            Return pvt_DONE_12
        End Get
    End Property

    ''' <summary> Gets the VALUE_12 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xb </remarks>
    Public Overridable ReadOnly Property VALUE_12() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(12)
            NotifyPropertyRead("VALUE_12")
            Return pvt_VALUE_12
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_13 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xc </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_13() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(13)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_13")
            Return pvt_RSV_DATA_ADC_CHN_13
        End Get
    End Property

    ''' <summary> Gets the DONE_13 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xc </remarks>
    Public Overridable ReadOnly Property DONE_13() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(13)
            NotifyPropertyRead("DONE_13")
            Return pvt_DONE_13
        End Get
    End Property

    ''' <summary> Gets the VALUE_13 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xc </remarks>
    Public Overridable ReadOnly Property VALUE_13() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(13)
            NotifyPropertyRead("VALUE_13")
            Return pvt_VALUE_13
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_14 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xd </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_14() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(14)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_14")
            Return pvt_RSV_DATA_ADC_CHN_14
        End Get
    End Property

    ''' <summary> Gets the DONE_14 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xd </remarks>
    Public Overridable ReadOnly Property DONE_14() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(14)
            NotifyPropertyRead("DONE_14")
            Return pvt_DONE_14
        End Get
    End Property

    ''' <summary> Gets the VALUE_14 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xd </remarks>
    Public Overridable ReadOnly Property VALUE_14() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(14)
            NotifyPropertyRead("VALUE_14")
            Return pvt_VALUE_14
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_15 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xe </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_15() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(15)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_15")
            Return pvt_RSV_DATA_ADC_CHN_15
        End Get
    End Property

    ''' <summary> Gets the DONE_15 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xe </remarks>
    Public Overridable ReadOnly Property DONE_15() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(15)
            NotifyPropertyRead("DONE_15")
            Return pvt_DONE_15
        End Get
    End Property

    ''' <summary> Gets the VALUE_15 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xe </remarks>
    Public Overridable ReadOnly Property VALUE_15() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(15)
            NotifyPropertyRead("VALUE_15")
            Return pvt_VALUE_15
        End Get
    End Property

    ''' <summary> Gets the RSV_DATA_ADC_CHN_16 Register Bits. </summary>
    ''' <value> The numeric value of RSV_DATA_ADC_CHN Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xf </remarks>
    Public Overridable ReadOnly Property RSV_DATA_ADC_CHN_16() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(16)
            NotifyPropertyRead("RSV_DATA_ADC_CHN_16")
            Return pvt_RSV_DATA_ADC_CHN_16
        End Get
    End Property

    ''' <summary> Gets the DONE_16 Register Bits. </summary>
    ''' <value> The numeric value of DONE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xf </remarks>
    Public Overridable ReadOnly Property DONE_16() As UShort
        Get
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(16)
            NotifyPropertyRead("DONE_16")
            Return pvt_DONE_16
        End Get
    End Property

    ''' <summary> Gets the VALUE_16 Register Bits. </summary>
    ''' <value> The numeric value of VALUE Register Bits. </value>
    ''' <remarks> The RF ADC device address -- SPI address 0xf </remarks>
    Public Overridable ReadOnly Property VALUE_16() As UShort
        Get
            ' The last channel; its index 16 maps to SPI address 0xf, the top of the 0x0-0xf
            ' range.
            If IoInterface.IsOpen Then Read_DATA_ADC_CHN(16)
            NotifyPropertyRead("VALUE_16")
            Return pvt_VALUE_16
        End Get
    End Property

#End Region

#Region " SPI Write Registers  "

    ''' <summary>
    ''' Builds the ADC_CLK register word from the cached fields, writes it, and returns the address
    ''' and the field values as name/value pairs for display or logging.
    ''' </summary>
    Public Overridable Function Write_ADC_CLK() As List(Of KeyValuePair(Of String, UShort))

        ' Compile-time constant passed to WriteRegister, so every call of this function targets
        ' the same device.
        Const DEVICE_ADDRESS As RF_LOAD = CType(1, RF_LOAD)
        ' Holds key/value pairs describing this access: the register address first, then each
        ' field in the order added below. That order is not the bit order of the packed word.
        Dim rfaccess = New List(Of KeyValuePair(Of String, UShort))

        ' The register address is taken from the REG_ADC_CLK_ADDR property by reflection. If that
        ' property is missing, GetProperty returns Nothing and GetValue throws. CByte throws
        ' OverflowException when the value is above 255. The address is the first entry of the
        ' returned list, under the key "REGISTER".
        Dim reg = CByte(meType.GetProperty("REG_ADC_CLK_ADDR", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic).GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("REGISTER", reg))
        ' Fields are looked up by name through reflection, so renaming a pvt_ field is not caught
        ' at compile time. GetField then returns Nothing, and the GetValue call on it throws
        ' NullReferenceException. IgnoreCase and NonPublic let the lookup find private fields
        ' whatever their casing. Each value is read once here for the list and again in the
        ' packing below. The list keeps the unmasked value, so a field wider than its bit range is
        ' reported differently from what is packed into the register word.
        Dim tADC_AVG As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_AVG", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic) : Dim vADC_AVG = CUShort(tADC_AVG.GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("ADC_AVG", vADC_AVG))
        Dim tADC_CLK_HIGH As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_HIGH", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic) : Dim vADC_CLK_HIGH = CUShort(tADC_CLK_HIGH.GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("ADC_CLK_HIGH", vADC_CLK_HIGH))
        Dim tADC_CLK_LOW As System.Reflection.FieldInfo = meType.GetField("pvt_ADC_CLK_LOW", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic) : Dim vADC_CLK_LOW = CUShort(tADC_CLK_LOW.GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("ADC_CLK_LOW", vADC_CLK_LOW))
        Dim tBASE_CLK_CTRL As System.Reflection.FieldInfo = Me.meType.GetField("pvt_BASE_CLK_CTRL", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic) : Dim vBASE_CLK_CTRL = CUShort(tBASE_CLK_CTRL.GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("BASE_CLK_CTRL", vBASE_CLK_CTRL))
        ' RSV_ADC_CLK is listed and packed like any other field, so its cached value is written on
        ' every call.
        Dim tRSV_ADC_CLK As System.Reflection.FieldInfo = meType.GetField("pvt_RSV_ADC_CLK", System.Reflection.BindingFlags.IgnoreCase Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic) : Dim vRSV_ADC_CLK = CUShort(tRSV_ADC_CLK.GetValue(Me)) : rfaccess.Add(New KeyValuePair(Of String, UShort)("RSV_ADC_CLK", vRSV_ADC_CLK))

        ' Packs five cached fields into one 16-bit word, most significant first: RSV_ADC_CLK in
        ' bit 15, ADC_AVG in bits 14-12, BASE_CLK_CTRL in bits 11-8, ADC_CLK_HIGH in bits 7-4 and
        ' ADC_CLK_LOW in bits 3-0. Each mask removes bits beyond the field width before the shift,
        ' so an oversized value cannot spill into its neighbour. For example, ADC_AVG = 9 is
        ' written as 1 (9 And 7). After masking, the fields occupy disjoint bits, so the sum
        ' equals a bitwise Or and never exceeds &HFFFF. Example: RSV 1, AVG 5, BASE 3, HIGH 2 and
        ' LOW 1 give &H8000 + &H5000 + &H300 + &H20 + &H1 = &HD321.
        Dim regpackADC_CLK As UShort =
            (CUShort((CUShort(tRSV_ADC_CLK.GetValue(Me)) And &H1US) << 15) +
            (CUShort(CUShort(tADC_AVG.GetValue(Me)) And &H7US) << 12) +
            (CUShort(CUShort(tBASE_CLK_CTRL.GetValue(Me)) And &HFUS) << 8) +
            (CUShort(CUShort(tADC_CLK_HIGH.GetValue(Me)) And &HFUS) << 4) +
            (CUShort(CUShort(tADC_CLK_LOW.GetValue(Me)) And &HFUS) << 0) +
            0)
        ' The whole word is written in one call, so every field in it, including RSV_ADC_CLK, goes
        ' out at its cached value. No read precedes this write in this function, so
        ' READ_MODIFY_WRITE has no effect here. This function does not test IoInterface.IsOpen
        ' itself, unlike the property setters.
        Me.WriteRegister(reg, regpackADC_CLK, DEVICE_ADDRESS, 255)

        ' The list is returned only after WriteRegister comes back; an exception from the write
        ' leaves the caller without it.
        Return rfaccess

    End Function

#End Region

End Class
