/* Stand-in for FMD_INSTR.dll, the native flow-measuring-device engine that 001 (Form35) and 005
   (MainForm) call through fmd_delta; the real engine cannot be had. It computes with plain
   physics: ideal-gas density P*MW/(Z*R*T), mass flow through the standard orifice equation
   (discharge coefficient 0.6 for every device type, expansibility of the older ISO 5167 form),
   volume flow = mass flow / density and the pipe Reynolds number 4W/(pi*mu*D).
   Units: FMDDP0 kPa, CCPS/CCPD MPa absolute, CCTS/CCTD K, DPIPE/DFMD mm, FMDMU mPa s,
   FMDW kg/h, FMDQ m3/h, DENS kg/m3, MW kg/kmol. FMDLOC 2 takes the discharge pair, else the
   suction pair. MODE 1 derives MW, Z and K from the composition XI (21 values, any scale);
   MODE 2 takes the caller's MW, Z and K. */
#include <math.h>
#include "gas.h"

void fmd_delta(double *FMDDP0, double *XI, double *FMDTREF, double *FMDAPE, double *FMDAP,
    double *FMDMU, int *FMDLOC, int *FMDTYPE, double *FMDA, double *FMDW, double *FMDQ,
    double *DPIPE, double *DFMD, double *FMDREG, double *FMDREC, double *MW, double *FMDZ,
    double *FMDK, int *MODE, double *CCPS, double *CCPD, double *CCTS, double *CCTD,
    double *INF, double *SUP, double *DENS)
{
    double p = (*FMDLOC == 2 ? *CCPD : *CCPS) * 1.0e6;
    double t = *FMDLOC == 2 ? *CCTD : *CCTS;
    if (*MODE == 1) {
        double x[NCOMP];
        gas_fractions(XI, x);
        double cp = gas_cp_r(x);
        *MW = gas_molar_mass(x);
        *FMDZ = 1.0;
        *FMDK = cp / (cp - 1.0);
    }
    *DENS = p * (*MW / 1000.0) / (*FMDZ * RGAS * t);
    double d = *DFMD / 1000.0, D = *DPIPE / 1000.0, dp = *FMDDP0 * 1000.0;
    double beta = D > 0.0 ? d / D : 0.0;
    double b4 = beta * beta * beta * beta;
    double eps = 1.0 - (0.41 + 0.35 * b4) * dp / (*FMDK * p);
    double qm = 0.6 / sqrt(1.0 - b4) * eps * M_PI / 4.0 * d * d * sqrt(2.0 * dp * *DENS);
    *FMDW = qm * 3600.0;
    *FMDQ = *FMDW / *DENS;
    *FMDREC = 4.0 * qm / (M_PI * (*FMDMU / 1000.0) * D);
}
