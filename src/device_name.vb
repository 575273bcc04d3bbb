''' <summary>
''' Controller types that a cloud row can name. The HGM values are the Tag numbers that UCCloud's
''' menu items carry; the others only need to be distinct.
''' </summary>
Public Enum device_name As UShort
    OTHER = 0
    HGM410 = 400
    HGM420 = 401
    HGM6110 = 6000
    HGM6120 = 6001
    HGM7X10 = 7000
    HGM7X20 = 7001
    HGM9120 = 9000
    HGM9210 = 9001
    HGM9220 = 9002
    HGM9310 = 9003
    HGM9320 = 9004
    HGM9410 = 9005
    HGM9420 = 9006
    HGM9510 = 9007
    HGM9520 = 9008
    HGM9530 = 9009
    HGM9540 = 9010
    HGM9560 = 9011
    HGM9580 = 9012
    HGM9610 = 9013
    HGM9620 = 9014
    HGM9320Z = 9015
    DSE7110MKII = 10000
    DSE7120MKII
    DSE7210
    DSE7220
    DSE7310
    DSE7320
    DSE7410
    DSE7420
    DSE7450
    DSE8610
    DSE8620
    MRS10 = 11000
    MRS16
    AMF25
    _GU620A = 12000
    _GU621A
    _GU630A
    _GU631A
    _GU620A_00
    _GU621A_00
    _GU630A_00
    _GU631A_00
    _GU320A
    _GU320B
End Enum
