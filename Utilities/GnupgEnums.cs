/*
 * Five commands and four verbosity levels, set as GnuPG's Command and Verbose.
 */
namespace Utilities
{
    public enum Commands
    {
        SignAndEncrypt,
        Decrypt,
        Import,
        Export,
        Genkey
    }

    public enum VerboseLevel
    {
        NoneVerbose,
        NoVerbose,
        Verbose,
        VeryVerbose
    }
}
