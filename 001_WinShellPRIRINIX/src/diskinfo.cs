/*
 * Reads the volume serial number of drive C: through the Win32 GetVolumeInformationA call and
 * returns it in a small struct together with a success flag. DriveSNumber is the only entry point.
 * It fills 256-character buffers with spaces for the volume and file-system names, passes the
 * serial by reference, and keeps only the serial from the outputs.
 */
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;

namespace WinShellPRIRINIX {
    sealed class Diskinfo {

        /// <summary>
        /// The description of a drive
        /// </summary>
        public struct DriveInformation
        {
            public bool DriveOK;
            public int SerialNumber;
        }

        // API Declarations

        [DllImport("kernel32", EntryPoint = "GetVolumeInformationA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int GetVolumeInformation([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpRootPathName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpVolumeNameBuffer, int nVolumeNameSize, ref int lpVolumeSerialNumber, ref int lpMaximumComponentLength, ref int lpFileSystemFlags, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileSystemNameBuffer, int nFileSystemNameSize);

        /// <summary>
        /// The information of a disk for C:\
        /// </summary>
        public static DriveInformation DriveSNumber()
        {
            DriveInformation DI = new DriveInformation();

            // variabili per info disco
            int result;
            int SNumber = 0;
            string Drive = "C:\\";
            string VolName = Strings.Space(256);
            int VolNSize = 256;
            int MaxLength = 0;
            int flags = 0;
            string SystemName = Strings.Space(256);
            int SNameSize = 256;

            result = GetVolumeInformation(ref Drive, ref VolName, VolNSize,
            ref SNumber, ref MaxLength, ref flags, ref SystemName, SNameSize);

            // GetVolumeInformation returns zero on failure, for example when C: is missing or
            // unreadable. SerialNumber then stays at its default of 0, so callers must check
            // DriveOK before using it.
            if (result == 0)
            {
                DI.DriveOK = false;
            }
            else
            {
                DI.DriveOK = true;
                DI.SerialNumber = SNumber;
            }

            return DI;
        }
    }
}
