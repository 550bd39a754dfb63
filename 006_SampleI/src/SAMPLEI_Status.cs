/*
 * Short-backed status codes: EX_NORUN is 0, and EX_1 through EX_4 take 1 to 4 in order.
 */
namespace SampleI
{
    public enum SAMPLEI_Status : short
    {
        EX_NORUN = 0,

        EX_1,

        EX_2,

        EX_3,

        EX_4,
    }
}
