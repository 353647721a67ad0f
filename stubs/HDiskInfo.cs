// Stand-in for the disk-serial reader (HDiskInfo): no disk serial can be read here, so it answers with none.
public static class HDiskInfo
{
    public static string GetSerialNumber(int drive, string registrationKey) { return ""; }
}
