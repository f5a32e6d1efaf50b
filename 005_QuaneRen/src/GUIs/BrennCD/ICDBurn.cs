/*
 * Declares the shell's CD burning COM interface for use through interop, plus named IMAPI result
 * codes for reading the status values its calls return.
 */
using System;
using System.Runtime.InteropServices;


namespace QuaneRen.GUIs.BrennCD
{
    // The shell's ICDBurn (IID_ICDBurn), in its vtable order: GetRecorderDriveLetter, Burn, HasRecordableDrive.
    [ComImport, Guid("3d73a659-e5d0-4d42-afc0-5121ba425c8d"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    interface ICDBurn
    {
        /// <summary>
        /// With InterfaceIsIUnknown, calls bind by slot order, so these three methods must stay in
        /// this order, while their names may differ. PreserveSig returns each HRESULT as a value
        /// instead of throwing.
        /// </summary>
        [PreserveSig] uint GetRecorderDriveLetter([MarshalAs(UnmanagedType.LPWStr)] string pszDrive, uint cch);

        [PreserveSig] int SBBurn(IntPtr hWnd);

        [PreserveSig] int SBRecordableDrivePresent(ref int iHasRecorder);
    }

    /// <summary>
    /// Ok and False are the success values 0 and 1, and all others have the top bit set, which in
    /// an HRESULT marks failure. Casting a returned code to this enum gives it a name.
    /// </summary>
    internal enum ImapiErrorValues : uint
    {
        Ok = 0x00000000,
        False = 1,
        PropertiesIgnored = 0x80040200,
        BufferTooSmall = 0x80040201,
        NotOpened = 0x8004020B,
        NotInitialized = 0x8004020C,
        UserAbort = 0x8004020D,
        Generic = 0x8004020E,
        MediumNotPresent = 0x8004020F,
        MediumInvalidType = 0x80040210,
        DeviceNoProperties = 0x80040211,
        DeviceNotAccessible = 0x80040212,
        DeviceNotPresent = 0x80040213,
        DeviceInvalidType = 0x80040214,
        InitializeWrite = 0x80040215,
        InitializeEndWrite = 0x80040216,
        FileSystem = 0x80040217,
        FileAccess = 0x80040218,
        DiskInfo = 0x80040219,
        TrackNotOpen = 0x8004021A,
        TrackOpen = 0x8004021B,
        DiskFull = 0x8004021C,
        BadJolietName = 0x8004021D,
        InvalidImage = 0x8004021E,
        NoActiveFormat = 0x8004021F,
        NoActiveRecorder = 0x80040220,
        WrongFormat = 0x80040221,
        AlreadyOpen = 0x80040222,
        WrongDisk = 0x80040223,
        FileExists = 0x80040224,
        StashInUse = 0x80040225,
        DeviceStillInUse = 0x80040226,
        LossOfStreaming = 0x80040227,
        CompressedStash = 0x80040228,
        EncryptedStash = 0x80040229,
        NotEnoughDiskForStash = 0x8004022A,
        RemovableStash = 0x8004022B,
        CannotWriteToMedia = 0x8004022C,
        TrackNotBigEnough = 0x8004022D,
        BootImageAndNonBlankDisk = 0x8004022E
    }
}
