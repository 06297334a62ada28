/* Stand-in for MAIN_ENTRY.dll, the native compressor engine that 004 (Analysis/CompressorSolver.vb)
   declares; the real engine cannot be had. Only the entries 004's code calls are here: eostype,
   molx, sub_auto, dotpx, zotpx, hotpx, captotpx, capvotpx (the last five from ideal_gas.h, the
   same ideal-gas model as the ISO 20765 stand-in), p2t2head_sd_pc, adv_aero and comphc; the other
   declared entries (fmd_delta, cspline, fet, train_ann, h3pt, nacezone, maindes,
   mainperf, mainrpmlist, trend, p2t2head, wotpx) are called nowhere in 004. All arguments
   are pointers (ByRef); XI is the first of 21 composition values, any scale.
   Units, from the callers: p MPa and T K, argument order (p, T) (ReportBuilder passes the normal
   state 0.101325, 273.15 to sub_auto/dotpx and divides a flow by that density); enthalpy and
   head kJ/kg (GridCalculator scales a hotpx difference by an efficiency and hands it to
   p2t2head_sd_pc as the head); tip speed m/s (GridCalculator: pi*D*N*0.001/60, "in meters").
   - eostype(EOS out): the engine's equation of state, 1 to 3 (Form16 selects item EOS - 1).
     This engine has one, the ideal-gas mixture, reported as the first.
   - molx(MOL out kg/kmol, XIT out the composition's sum, XI in/out): XI comes back as mole
     fractions summing to 1 (TrendCalculator and SaveTrendData show XI*100 as percent after it).
   - sub_auto(P, T, XI): the real engine's set-up for a state; the ideal-gas model needs none.
   - p2t2head_sd_pc(P1, T2 out, T1, P2 out, ETA, HEAD, N, XI): the end state of the polytropic
     path of efficiency ETA from (P1, T1) that takes the head HEAD: hpolt2_sd of the ISO stand-in
     solved the other way. N (3 in every call) is taken as the real engine's integration step
     count; the closed form needs none. A negative HEAD runs the path backwards.
   - adv_aero, comphc: see their comments. */
#include "ideal_gas.h"

void eostype(int *EOS) { *EOS = 1; }

void molx(double *MOL, double *XIT, double *XI)
{
    *XIT = gas_fractions(XI, XI);
    *MOL = gas_molar_mass(XI);
}

void sub_auto(double *P, double *T, double *XI) { }

void p2t2head_sd_pc(double *P1, double *T2, double *T1, double *P2, double *ETA, double *HEAD,
    int *N, double *XI)
{
    mix m = mixture(XI);
    *T2 = *T1 + *HEAD / (*ETA * m.cp);
    *P2 = *P1 * pow(*T2 / *T1, m.cp * *ETA / m.r);
}

/* One impeller's outlet velocity triangle and Euler work. GridCalculator calls it twice per
   stage on the same variables, keeps VT from the first call and VTH, PWR, ANV and AOR from the
   second (GridCalculator.vb:231-250). Which input means what is read from how the callers fill
   the slots; where marked "taken as", the meaning is this stand-in's assumption:
   BETA2 (6) taken as the blade outlet angle, degrees from the tangent (a correlation on the
   stage's coefficient gives 25 to 70, one impeller type a fixed 50); Z (11) taken as the blade
   count (10/19, 17/15 or 9/8 by impeller type and flow coefficient); LEAK (12) and DISC (13)
   taken as the leakage and disc-friction work fractions (DISC is 0.1 in every call); PHI (15)
   taken as the outlet flow coefficient cm2/U2 (the stage's coefficient, times a correction row
   in the second call); U2 (18) the tip speed in m/s (pi*D*N*0.001/60, "in meters").
   KV (10) is the isentropic volume exponent (capvotpx) and is not needed here; the meaning of
   A14, A16, A17, A19 and TYPE (20, the impeller type 0 to 2) does not follow from the callers,
   and they are not used.
   Outputs: slip factor (Wiesner) sigma = 1 - sqrt(sin BETA2)/Z^0.7; work coefficient
   VTH = sigma - PHI/tan BETA2; HEAD = VTH*U2^2/1000, kJ/kg; tangential velocity VT = VTH*U2,
   meridional CM2 = PHI*U2, absolute C2 (FO) and relative VWR, all m/s; power input factor
   ANV = 1 + LEAK + DISC; work put into the gas PWR = ANV*HEAD, kJ/kg; AOR = C2/CM2. */
void adv_aero(double *HEAD, double *ANV, double *FO, double *PWR, double *VTH, double *BETA2,
    double *AOR, double *VWR, double *VT, double *KV, double *Z, double *LEAK, double *DISC,
    double *A14, double *PHI, double *A16, double *A17, double *U2, double *A19, int *TYPE)
{
    double b = *BETA2 * M_PI / 180.0;
    double sigma = 1.0 - sqrt(sin(b)) / pow(*Z, 0.7);
    double cm2 = *PHI * *U2;
    *VTH = sigma - *PHI / tan(b);
    *VT = *VTH * *U2;
    *HEAD = *VTH * *U2 * *U2 / 1000.0;
    *FO = sqrt(*VT * *VT + cm2 * cm2);
    *VWR = sqrt(cm2 * cm2 + (*U2 - *VT) * (*U2 - *VT));
    *ANV = 1.0 + *LEAK + *DISC;
    *PWR = *ANV * *HEAD;
    *AOR = *FO / cm2;
}

/* comphc: one case's line results (CalculationModule.UpdateResultsAndChart and RefreshChartPoints
   call it with 24 doubles and a mode). Inputs, from how the callers fill the slots: D (1) the line
   diameter and L (3) its length, m; Q (2) the flow at the normal state (P0, 273.15 K), m3/s;
   T (4) taken as the gas temperature, K; P (6) the absolute pressure, MPa (the caller adds the
   second pressure term to it); XI (24) the composition. RAD (5), B2 (12) and MODE (25) are not
   needed by this model. Outputs, plain ideal gas at (P, T): VOLT (14) the line volume pi/4 D^2 L,
   m3; QRES (17) the actual flow Q P0 T / (P 273.15), m3/s; BETA (10) its velocity QRES / area,
   m/s; VACT (13) the share of the line volume that the actual flow fills per second; EKRES (16)
   the pressure P; RHO (15) the density, kg/m3; QT (7) the mass flow and EY (8) the gas mass in
   the line, kg. The others (B, PHI, R4-R9) come back 0. With no composition, a pressure or
   temperature not above 0, or no line, everything comes back 0. */
void comphc(double *D, double *Q, double *L, double *T, double *RAD, double *P, double *QT, double *EY,
    double *B, double *BETA, double *PHI, double *B2, double *VACT, double *VOLT, double *RHO,
    double *EKRES, double *QRES, double *R4, double *R5, double *R6, double *R7, double *R8,
    double *R9, double *XI, int *MODE)
{
    mix m = mixture(XI);
    double area = M_PI * *D * *D / 4.0;
    double *out[] = { QT, EY, B, BETA, PHI, VACT, VOLT, RHO, EKRES, QRES, R4, R5, R6, R7, R8, R9 };
    for (int i = 0; i < 16; i++) *out[i] = 0.0;
    if (!m.ok || *P <= 0.0 || *T <= 0.0 || area <= 0.0 || *L <= 0.0) return;
    *VOLT = area * *L;
    *QRES = *Q * P0 * *T / (*P * 273.15);
    *BETA = *QRES / area;
    *VACT = *QRES / *VOLT;
    *EKRES = *P;
    *RHO = *P * 1000.0 / (m.r * *T);
    *QT = *RHO * *QRES;
    *EY = *RHO * *VOLT;
}
