/* Stand-in for ISO20765_2_rev5a.dll, the native ISO 20765-2 gas-property engine that 003 (Form1)
   and 005 (MainForm) call; the real engine cannot be had. It models the gas as an ideal-gas
   mixture of the 21 components of gas.h, the composition XI (21 values, any scale) normalised by
   its sum, each component with a constant cp. Units: p MPa, T K, density kg/m3, energies kJ/kg,
   entropy and heat capacities kJ/(kg K), speed of sound m/s, Joule-Thomson coefficient K/MPa.
   Reference state: h = 0 and s = 0 for each pure component at 298.15 K and 0.101325 MPa, so the
   mixture's s carries its entropy of mixing; u = h - pv, g = h - Ts, a = u - Ts.
   The polytropic path (h3pt, hpolt2_sd, revh3pt) follows T2/T1 = (P2/P1)^(R/(cp*eta)), with the
   polytropic head eta*cp*(T2 - T1). An ideal gas is one stable vapour phase wherever p, T and the
   composition are positive: stab_step1 answers vapour fraction 1 there (0 where the state cannot
   be computed), advtpd phase 0 (no liquid), and Z = 1, dZ/dp = 0, Joule-Thomson 0 everywhere.
   The mixture model and dotpx, zotpx, hotpx, capvotpx, captotpx sit in ideal_gas.h, shared with
   MAIN_ENTRY (main_entry.c). */
#include "ideal_gas.h"

static double entropy(const mix *m, double p, double t)
{
    double s = m->cp * log(t / T0) - m->r * log(p / P0);
    for (int i = 0; i < NCOMP; i++)
        if (m->x[i] > 0.0) s -= m->r * m->x[i] * log(m->x[i]);
    return s;
}

/* mol: molar mass in kg/kmol; xit: the composition's sum. */
void molx(double *mol, double *xit, double *XI)
{
    double x[NCOMP];
    *xit = gas_fractions(XI, x);
    *mol = gas_molar_mass(x);
}

void stab_step1(double *p, double *t, double *frx, double *XI)
{
    mix m = mixture(XI);
    *frx = m.ok && *p > 0.0 && *t > 0.0 ? 1.0 : 0.0;
}

void advtpd(double *p, double *t, int *ph, double *XI) { *ph = 0; }

void dzofpt(double *p, double *t, double *fdl, double *XI) { *fdl = 0.0; }

void sotpx(double *p, double *t, double *entro, double *XI)
{
    mix m = mixture(XI);
    *entro = entropy(&m, *p, *t);
}

void cpotpx(double *p, double *t, double *cp, double *XI) { *cp = mixture(XI).cp; }

void cvotpx(double *p, double *t, double *cv, double *XI)
{
    mix m = mixture(XI);
    *cv = m.cp - m.r;
}

void wotpx(double *p, double *t, double *sound, double *XI)
{
    mix m = mixture(XI);
    *sound = sqrt(gamma_(&m) * m.r * 1000.0 * *t);
}

/* (dT/dp)h = (T(dv/dT)p - v)/cp, which is 0 for pv = RT. */
void rjtotpx(double *p, double *t, double *jtcoef, double *XI)
{
    mix m = mixture(XI);
    double v = m.r * *t / (*p * 1000.0);
    *jtcoef = (*t * m.r / (*p * 1000.0) - v) / m.cp * 1000.0;
}

void uotpx(double *p, double *t, double *inten, double *XI)
{
    mix m = mixture(XI);
    *inten = enthalpy(&m, *t) - m.r * *t;
}

void gotpx(double *p, double *t, double *gibbs, double *XI)
{
    mix m = mixture(XI);
    *gibbs = enthalpy(&m, *t) - *t * entropy(&m, *p, *t);
}

void aotpx(double *p, double *t, double *a_sum, double *XI)
{
    mix m = mixture(XI);
    *a_sum = enthalpy(&m, *t) - m.r * *t - *t * entropy(&m, *p, *t);
}

/* Polytropic efficiency and head of the path from (P1, T1) to (P2, T2). */
void h3pt(double *P1, double *P2, double *T1, double *T2, double *ETAP, double *HPOL, double *XI)
{
    mix m = mixture(XI);
    *ETAP = m.r * log(*P2 / *P1) / (m.cp * log(*T2 / *T1));
    *HPOL = *ETAP * (enthalpy(&m, *T2) - enthalpy(&m, *T1));
}

/* Outlet temperature of the polytropic path of efficiency ETAP from (P1, T1) to P2, and its
   head. */
void hpolt2_sd(double *P1, double *T2, double *T1, double *P2, double *ETAP, double *HPOL,
    double *XI)
{
    mix m = mixture(XI);
    *T2 = *T1 * pow(*P2 / *P1, m.r / (m.cp * *ETAP));
    *HPOL = *ETAP * (enthalpy(&m, *T2) - enthalpy(&m, *T1));
}

/* h3pt solved for T2 at the given efficiency. */
void revh3pt(double *T2, double *P1, double *T1, double *P2, double *EPOL, double *HPOL,
    double *XI)
{
    hpolt2_sd(P1, T2, T1, P2, EPOL, HPOL, XI);
}
