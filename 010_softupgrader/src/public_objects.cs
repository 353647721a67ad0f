/// <summary>
/// The suite's shared objects that the activation form uses: galretia's helper class and a licence reader.
/// galretia's own module public_objects is Friend and lives in galretia.
/// </summary>
public static class public_objects
{
    public static readonly galretia.master major = new galretia.master();
    public static readonly font_installer_ns.font_reader txs = new font_installer_ns.font_reader();
}
