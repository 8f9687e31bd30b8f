/*
 * Gives each sound source kind a fixed int code from 0 to 33 with no gaps; any int casts to this
 * enum without error, so only that range names a member.
 */
namespace AMP3DJLib {
    public enum enumFileTypes : int {
        SOUNDTYPE_MP3 = 0,
        SOUNDTYPE_WAV = 1,
        SOUNDTYPE_MP2 = 2,
        SOUNDTYPE_MP1 = 3,
        SOUNDTYPE_OGG = 4,
        SOUNDTYPE_WMA = 5,
        SOUNDTYPE_MOD = 6,
        SOUNDTYPE_MTM = 7,
        SOUNDTYPE_S3M = 8,
        SOUNDTYPE_XM = 9,
        SOUNDTYPE_IT = 10,
        SOUNDTYPE_MO3 = 11,
        SOUNDTYPE_CD = 12,
        SOUNDTYPE_AIFF = 13,
        SOUNDTYPE_FLAC = 14,
        SOUNDTYPE_AAC = 15,
        SOUNDTYPE_MP4 = 16,
        SOUNDTYPE_AC3 = 17,
        SOUNDTYPE_ALAC = 18,
        SOUNDTYPE_WV = 19,
        /// <summary>
        /// WAV_ENCODED has its own code, 20, apart from SOUNDTYPE_WAV at 1, so a test for one never
        /// matches the other.
        /// </summary>
        SOUNDTYPE_WAV_ENCODED = 20,
        SOUNDTYPE_AU = 21,
        SOUNDTYPE_PAF = 22,
        SOUNDTYPE_SVX = 23,
        SOUNDTYPE_NIST = 24,
        SOUNDTYPE_VOC = 25,
        SOUNDTYPE_IRCAM = 26,
        SOUNDTYPE_W64 = 27,
        SOUNDTYPE_PVF = 28,
        SOUNDTYPE_CAF = 29,
        SOUNDTYPE_RAW = 30,
        SOUNDTYPE_APE = 31,
        SOUNDTYPE_MPC = 32,
        SOUNDTYPE_SPX = 33,
    }
}
