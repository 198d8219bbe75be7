namespace PICTUREVIEWERPROLib
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Values cross the COM boundary as integers, so each member must keep its number and order.
    /// </summary>
    [Guid("374008D6-5307-49C5-B730-9C36950EC2C0")]
    public enum TiffCompression
    {
        /// <summary>
        /// Zero is the default, so an unset field means LZW.
        /// </summary>
        CompressionLZW = 0,
        CompressionCCITT3 = 1,
        CompressionCCITT4 = 2,
        CompressionRle = 3,
        CompressionNone = 4
    }
}
