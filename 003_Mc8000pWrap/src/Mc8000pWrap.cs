/*
 * Plain value types that hold parameter sets for the MC8000P and MC8500P calls: straight-line (BP)
 * groups, arc (CIP) moves, the seam-height (HL) call with its mode flags, and main and sub moves
 * for the MLT calls. Each struct only stores fields, and its constructor copies every argument
 * into the field of the same name, in order, without checks. Because they are structs, assignment
 * and argument passing copy the whole set, and default(...) gives a set whose fields are all zero
 * or false.
 */
namespace Mc8000pWrap
{
    /// <summary>
    /// Параметры для 2-координатной прямой интерполяции (BP) MC8000P.
    /// </summary>
    public struct DATA_2BP
    {
        /// <summary>
        /// Each Bp value is a ushort, so it holds 0 to 65535. An int argument needs a cast, and in
        /// an unchecked context (ushort)70000 wraps to 4464.
        /// </summary>
        public ushort Bp1p;
        public ushort Bp1m;
        public ushort Bp2p;
        public ushort Bp2m;

        /// <summary>
        /// Arguments are stored as given. No range, sign or consistency check is made, so any value
        /// check must happen before construction.
        /// </summary>
        public DATA_2BP(ushort bp1p, ushort bp1m, ushort bp2p, ushort bp2m)
        {
            this.Bp1p = bp1p;
            this.Bp1m = bp1m;
            this.Bp2p = bp2p;
            this.Bp2m = bp2m;
        }
    } // public struct DATA_2BP

    /// <summary>
    /// Параметры для 3-координатной прямой интерполяции (BP) MC8000P.
    /// </summary>
    public struct DATA_3BP
    {
        /// <summary>
        /// Same pattern as DATA_2BP with a third pair added. Structs cannot inherit, so the two
        /// types share no base and neither converts to the other.
        /// </summary>
        public ushort Bp1p;
        public ushort Bp1m;
        public ushort Bp2p;
        public ushort Bp2m;
        public ushort Bp3p;
        public ushort Bp3m;

        public DATA_3BP(ushort bp1p, ushort bp1m, ushort bp2p, ushort bp2m, ushort bp3p, ushort bp3m)
        {
            this.Bp1p = bp1p;
            this.Bp1m = bp1m;
            this.Bp2p = bp2p;
            this.Bp2m = bp2m;
            this.Bp3p = bp3p;
            this.Bp3m = bp3m;
        }
    } // public struct DATA_3BP

    /// <summary>
    /// Параметры дуговой интерполяции 2 (CIP) MC8000P.
    /// </summary>
    public struct DATA_2CIP
    {
        /// <summary>
        /// Command and Speed are unsigned 16-bit, while the end point and centre coordinates are
        /// signed ints and may be negative.
        /// </summary>
        public ushort Command;
        public ushort Speed;
        public int EndP1;
        public int EndP2;
        public int Center1;
        public int Center2;

        /// <summary>
        /// The parameter order is command, speed, both end points, then both centres. Swapping end
        /// and centre arguments still compiles, because all four are int.
        /// </summary>
        public DATA_2CIP(ushort command, ushort speed, int endp1, int endp2, int center1, int center2)
        {
            this.Command = command;
            this.Speed = speed;
            this.EndP1 = endp1;
            this.EndP2 = endp2;
            this.Center1 = center1;
            this.Center2 = center2;
        }

    } // public struct DATA_2CIP

    /// <summary>
    /// Парметры дуговой интерполяции 3 (CIP) MC8000P.
    /// </summary>
    public struct DATA_3CIP
    {
        /// <summary>
        /// No centre fields, and Speed comes last here, unlike DATA_2CIP where it comes second.
        /// </summary>
        public int EndP1;
        public int EndP2;
        public int EndP3;
        public ushort Speed;

        public DATA_3CIP(int endp1, int endp2, int endp3, ushort speed)
        {
            this.EndP1 = endp1;
            this.EndP2 = endp2;
            this.EndP3 = endp3;
            this.Speed = speed;
        }
    } // public struct DATA_3CIP

    /// <summary>
    /// Параметры 4-координатной прямой интерполяции (BP) MC8000P.
    /// </summary>
    public struct DATA_4BP
    {
        /// <summary>
        /// Four pairs, laid out the same way as the 2- and 3-pair types.
        /// </summary>
        public ushort Bp1p;
        public ushort Bp1m;
        public ushort Bp2p;
        public ushort Bp2m;
        public ushort Bp3p;
        public ushort Bp3m;
        public ushort Bp4p;
        public ushort Bp4m;

        public DATA_4BP(ushort bp1p, ushort bp1m, ushort bp2p, ushort bp2m, ushort bp3p, ushort bp3m, ushort bp4p, ushort bp4m)
        {
            this.Bp1p = bp1p;
            this.Bp1m = bp1m;
            this.Bp2p = bp2p;
            this.Bp2m = bp2m;
            this.Bp3p = bp3p;
            this.Bp3m = bp3m;
            this.Bp4p = bp4p;
            this.Bp4m = bp4m;
        }
    } // public struct DATA_4BP

    /// <summary>
    /// Параметры дуговой интерполяции 2 (CIP) MC8500P.
    /// </summary>
    public struct DATA_2CIP_MC8500P
    {
        public ushort Command;
        /// <summary>
        /// Speed is an int here, but a ushort in DATA_2CIP. Copying from DATA_2CIP widens without a
        /// cast. Copying back needs an explicit cast, and any value above 65535 or below zero
        /// wraps.
        /// </summary>
        public int Speed;
        public int EndP1;
        public int EndP2;
        public int Center1;
        public int Center2;

        public DATA_2CIP_MC8500P(ushort command, int speed, int endp1, int endp2, int center1, int center2)
        {
            this.Command = command;
            this.Speed = speed;
            this.EndP1 = endp1;
            this.EndP2 = endp2;
            this.Center1 = center1;
            this.Center2 = center2;
        }
    } // public struct DATA_2CIP_MC8500P

    /// <summary>
    /// Парметры дуговой интерполяции 3 (CIP) MC8500P.
    /// </summary>
    public struct DATA_3CIP_MC8500P
    {
        public int EndP1;
        public int EndP2;
        public int EndP3;
        /// <summary>
        /// An int Speed again, in place of the ushort used in DATA_3CIP.
        /// </summary>
        public int Speed;

        public DATA_3CIP_MC8500P(int endp1, int endp2, int endp3, int speed)
        {
            this.EndP1 = endp1;
            this.EndP2 = endp2;
            this.EndP3 = endp3;
            this.Speed = speed;
        }
    } // public struct DATA_3CIP_MC8500P

    /// <summary>
    /// Параметры 4-координатной дуговой интерполяции (CIP) MC8500P.
    /// </summary>
    public struct DATA_4CIP_MC8500P
    {
        /// <summary>
        /// Same field shape as DATA_MLT_MAIN, but a separate type, so values must be copied field
        /// by field between them.
        /// </summary>
        public int EndP1;
        public int EndP2;
        public int EndP3;
        public int EndP4;
        public int Speed;

        public DATA_4CIP_MC8500P(int endp1, int endp2, int endp3, int endp4, int speed)
        {
            this.EndP1 = endp1;
            this.EndP2 = endp2;
            this.EndP3 = endp3;
            this.EndP4 = endp4;
            this.Speed = speed;
        }
    } // public struct DATA_4CIP_MC8500P

    /// <summary>
    /// Управляющие параметры для функций высота шва.
    /// </summary>
    public struct DATA_IPMODE
    {
        /// <summary>
        /// Two flags and an unsigned 16-bit value, which DATA_HL embeds through its IpMode field.
        /// </summary>
        public bool Cxiv;
        public bool Lmdf;
        public ushort Vcnst;

        public DATA_IPMODE(bool cxiv, bool lmdf, ushort vcnst)
        {
            this.Cxiv = cxiv;
            this.Lmdf = lmdf;
            this.Vcnst = vcnst;
        }
    } // public struct DATA_IPMODE

    /// <summary>
    /// Параметры для функций высота шва.
    /// </summary>
    public struct DATA_HL
    {
        public ushort Direction;
        public int Speed;
        public int CenterX;
        public int CenterY;
        public int EndPX;
        public int EndPY;
        public int MoveZ;
        public int MoveU;
        public ushort HlNum;
        public int HlValue;

        /// <summary>
        /// Held by value, so a copy of DATA_HL carries its own DATA_IPMODE. Changing IpMode on a
        /// copy leaves the source unchanged.
        /// </summary>
        public DATA_IPMODE IpMode;

        /// <summary>
        /// Eleven positional parameters, several of them adjacent ints (centre, end point, MoveZ,
        /// MoveU). Misordered arguments compile silently.
        /// </summary>
        public DATA_HL(ushort direction, int speed, int centerX, int centerY, int endPX, int endPY, int moveZ, int moveU, ushort hlNum,
                       int hlValue, DATA_IPMODE ipMode)
        {
            this.Direction = direction;
            this.Speed = speed;
            this.CenterX = centerX;
            this.CenterY = centerY;
            this.EndPX = endPX;
            this.EndPY = endPY;
            this.MoveZ = moveZ;
            this.MoveU = moveU;
            this.HlNum = hlNum;
            this.HlValue = hlValue;
            this.IpMode = ipMode;
        }
    } // public struct DATA_HL

    /// <summary>
    /// Параметры перемещения по главной оси для функций MLT.
    /// </summary>
    public struct DATA_MLT_MAIN
    {
        public int EndP1;
        public int EndP2;
        public int EndP3;
        public int EndP4;
        public int Speed;

        public DATA_MLT_MAIN(int endP1, int endP2, int endP3, int endP4, int speed)
        {
            this.EndP1 = endP1;
            this.EndP2 = endP2;
            this.EndP3 = endP3;
            this.EndP4 = endP4;
            this.Speed = speed;
        }
    } // struct DATA_MLT_MAIN

    /// <summary>
    /// Параметры перемещения по второй координате/которой/дуги для функций MLT.
    /// </summary>
    public struct DATA_MLT_SUB
    {
        /// <summary>
        /// The end-point fields match DATA_MLT_MAIN, but there is no Speed, so a sub move carries
        /// only coordinates.
        /// </summary>
        public int EndP1;
        public int EndP2;
        public int EndP3;
        public int EndP4;

        public DATA_MLT_SUB(int endP1, int endP2, int endP3, int endP4)
        {
            this.EndP1 = endP1;
            this.EndP2 = endP2;
            this.EndP3 = endP3;
            this.EndP4 = endP4;
        }
    } // struct DATA_MLT_SUB
}
