/* Stand-in for the sensor driver LB_API2.dll and its sensors, compiled by the build into libLB_API2.so.
 * It simulates two connected USB power sensors; each sees one pulsed source (a pulse train).
 *
 *   index address serial model   options (filter trigger recorder cal&wty bestmatch, connector)
 *   1     5       100231 LB480A  ON  ON  OFF ON  OFF, N_TYPE
 *   2     9       100587 LB579A  OFF ON  ON  OFF ON,  SMA_TYPE
 *   dates (MM/DD/YY)  warranty exp  cal option exp  cal due
 *   1                 12/31/27      06/30/27        03/15/26
 *   2                 09/30/26      09/30/26        11/01/25
 *   source: 1: 10 dBm peak, 10 us pulses every 100 us (duty cycle 10 %)
 *           2: -5 dBm peak,  1 us pulses every 4 us   (duty cycle 25 %)
 *
 * Readings follow from the source and the stored settings: frequency response, offset, duty-cycle
 * compensation, reference (dBrel) and units. Traces have 500 points over the sweep time, 10 % of
 * them before the trigger (a rising pulse edge), shifted by the sweep delay (psec) when its mode is
 * on. Times are in usec. The factory calls (serial, model, options) always refuse. */
#include <math.h>
#include <string.h>

typedef struct { int DeviceIndex, DeviceAddress; char SN[6]; } SDByte;
typedef struct { double Frequency, Response; } ResponsePoints;
typedef struct { int trIdx; double value; } Peak;

enum { DBM, DBW, DBKW, DBUV, DBMV, DBV, W, V, DBREL };
#define NSENS 2
#define TRLEN 500
#define MAXRESP 201
#define NMKR 10
#define FLOOR_DBM (-70.0)

typedef struct {
    int idx, addr; char sn[7]; int model, opt[5], conn, wty[3], calOpt[3], calDue[3];
    double pkDbm, widthUs, periodUs;
    double freq, pulseCrit, dcPct, offset, cwRef, plsRef[4], ssLim, dsLo, dsHi, recLo, recHi, trgLevel, measThr;
    int units, avgs, antiAlias, autoPulse, dcEn, offEn, respEn, cwRefUnits, plsRefUnits, nResp;
    int limStyle, ssUnits, ssRule, dsUnits, dsRule, trgInEn, trgInInv, trgOutEn, trgOutInv, trgInTO;
    int recUnits, recEn, trAvgs, avgMode, trgSrc, trgOut, filter, poles, sweepUs, delayPs, delayMode, timeOut;
    ResponsePoints resp[MAXRESP];
    double an[TRLEN], anT0, anDt; int anLen, mkrMode[NMKR], mkrPos[NMKR];
} Sensor;

static Sensor S[NSENS];
static int ready;

static void setup(Sensor *s, int idx, int addr, const char *sn, int model, const int *opt, int conn,
                  const int *dates, double pk, double w, double per, int sweep)
{
    memset(s, 0, sizeof *s);
    s->idx = idx; s->addr = addr; strcpy(s->sn, sn); s->model = model; memcpy(s->opt, opt, sizeof s->opt);
    s->conn = conn; memcpy(s->wty, dates, 3 * sizeof(int)); memcpy(s->calOpt, dates + 3, 3 * sizeof(int));
    memcpy(s->calDue, dates + 6, 3 * sizeof(int));
    s->pkDbm = pk; s->widthUs = w; s->periodUs = per; s->sweepUs = sweep;
    s->freq = 1e9; s->avgs = 16; s->pulseCrit = 3.0; s->dcPct = 100.0; s->measThr = 20.0;
    s->nResp = 3;
    s->resp[0].Frequency = 50e6; s->resp[1].Frequency = 1e9; s->resp[1].Response = -0.3;
    s->resp[2].Frequency = 6e9; s->resp[2].Response = -1.2;
    s->trgInTO = 1000; s->recHi = 20.0; s->recLo = -40.0; s->trAvgs = 1; s->filter = 3; s->timeOut = 1000;
    s->trgLevel = -20.0;
}

static void init(void)
{
    static const int o1[5] = {1, 1, 0, 1, 0}, o2[5] = {0, 1, 1, 0, 1};
    static const int d1[9] = {27, 12, 31, 27, 6, 30, 26, 3, 15}, d2[9] = {26, 9, 30, 26, 9, 30, 25, 11, 1};
    if (ready) return;
    setup(&S[0], 1, 5, "100231", 4, o1, 1, d1, 10.0, 10.0, 100.0, 300);
    setup(&S[1], 2, 9, "100587", 6, o2, 2, d2, -5.0, 1.0, 4.0, 20);
    ready = 1;
}

static Sensor *by_idx(int i) { init(); for (int k = 0; k < NSENS; k++) if (S[k].idx == i) return &S[k]; return 0; }
static Sensor *by_addr(int a) { init(); for (int k = 0; k < NSENS; k++) if (S[k].addr == a) return &S[k]; return 0; }
static Sensor *by_sn(const char *sn) { init(); for (int k = 0; sn && k < NSENS; k++) if (!strcmp(S[k].sn, sn)) return &S[k]; return 0; }

#define BY(f, key) Sensor *s = f(key); if (!s) return 0;
#define IN(v, lo, hi) if ((v) < (lo) || (v) > (hi)) return 0;

/* ---- units ---- */
static double w2dbm(double w) { return 10.0 * log10(w * 1000.0); }
static double dbm2w(double d) { return pow(10.0, d / 10.0) / 1000.0; }

static double from_dbm(double d, int u, double refDbm)
{
    double dbv = 10.0 * log10(dbm2w(d) * 50.0);   /* 50 ohm */
    switch (u) {
    case DBW: return d - 30.0;
    case DBKW: return d - 60.0;
    case DBUV: return dbv + 120.0;
    case DBMV: return dbv + 60.0;
    case DBV: return dbv;
    case W: return dbm2w(d);
    case V: return sqrt(dbm2w(d) * 50.0);
    case DBREL: return d - refDbm;
    default: return d;
    }
}

/* A value in units u as dBm; NAN when it has none (dBrel, or a non-positive W/V). */
static double to_dbm(double x, int u)
{
    switch (u) {
    case DBM: return x;
    case DBW: return x + 30.0;
    case DBKW: return x + 60.0;
    case DBUV: return w2dbm(pow(10.0, (x - 120.0) / 10.0) / 50.0);
    case DBMV: return w2dbm(pow(10.0, (x - 60.0) / 10.0) / 50.0);
    case DBV: return w2dbm(pow(10.0, x / 10.0) / 50.0);
    case W: return x > 0 ? w2dbm(x) : NAN;
    case V: return x > 0 ? w2dbm(x * x / 50.0) : NAN;
    default: return NAN;
    }
}

/* ---- the simulated source, as the sensor reports it ---- */
static double correction(Sensor *s)
{
    double c = s->offEn ? s->offset : 0.0;
    if (s->respEn && s->nResp > 0) {
        ResponsePoints *r = s->resp; int n = s->nResp, k;
        if (s->freq <= r[0].Frequency) c += r[0].Response;
        else if (s->freq >= r[n - 1].Frequency) c += r[n - 1].Response;
        else {
            for (k = 1; r[k].Frequency < s->freq; k++) ;
            c += r[k - 1].Response + (r[k].Response - r[k - 1].Response) *
                 (s->freq - r[k - 1].Frequency) / (r[k].Frequency - r[k - 1].Frequency);
        }
    }
    return c;
}

/* Power in dBm at time t (usec) after a rising pulse edge. */
static double power_at(Sensor *s, double t)
{
    double ph = fmod(t, s->periodUs);
    if (ph < 0) ph += s->periodUs;
    return (ph < s->widthUs ? w2dbm(dbm2w(s->pkDbm) + dbm2w(FLOOR_DBM)) : FLOOR_DBM) + correction(s);
}

static double avg_dbm(Sensor *s) { return w2dbm(dbm2w(s->pkDbm) * s->widthUs / s->periodUs + dbm2w(FLOOR_DBM)) + correction(s); }

static int pass_fail(Sensor *s, double d)
{
    double lim, lo, hi;
    if (s->limStyle == 1) {
        lim = to_dbm(s->ssLim, s->ssUnits);
        switch (s->ssRule) {
        case 0: return d < lim ? 1 : 2;
        case 1: return d <= lim ? 1 : 2;
        case 2: return d > lim ? 1 : 2;
        default: return d >= lim ? 1 : 2;
        }
    }
    if (s->limStyle == 2) {
        lo = to_dbm(s->dsLo, s->dsUnits); hi = to_dbm(s->dsHi, s->dsUnits);
        switch (s->dsRule) {
        case 0: return d > lo && d < hi ? 1 : 2;
        case 1: return d >= lo && d <= hi ? 1 : 2;
        case 2: return d < lo || d > hi ? 1 : 2;
        default: return d <= lo || d >= hi ? 1 : 2;
        }
    }
    return 0;
}

/* ---- sensors, index and address ---- */
int StartSocket(void) { return 1; }
int StopSocket(void) { return 1; }
int LB_DriverVersion(void) { return 2010; }
int LB_SensorCnt(void) { init(); return NSENS; }

int LB_SensorList(SDByte *sd, int count)
{
    int k;
    init();
    if (!sd || count < 1) return 0;
    for (k = 0; k < NSENS && k < count; k++) {
        sd[k].DeviceIndex = S[k].idx; sd[k].DeviceAddress = S[k].addr; memcpy(sd[k].SN, S[k].sn, 6);
    }
    return k;
}

int LB_GetAddress_Idx(int idx) { BY(by_idx, idx); return s->addr; }
int LB_GetAddress_SN(const char *sn) { BY(by_sn, sn); return s->addr; }
int LB_GetIndex_Addr(int addr) { BY(by_addr, addr); return s->idx; }
int LB_GetIndex_SN(const char *sn) { BY(by_sn, sn); return s->idx; }
int LB_SetAddress_Idx(int idx, int a) { BY(by_idx, idx); IN(a, 1, 255); s->addr = a; return 1; }
int LB_SetAddress_SN(const char *sn, int a) { BY(by_sn, sn); IN(a, 1, 255); s->addr = a; return 1; }
int LB_ChangeAddress(int addr, int a) { BY(by_addr, addr); IN(a, 1, 255); s->addr = a; return 1; }
int LB_AddressConflictExists(void) { init(); return S[0].addr == S[1].addr; }
int LB_WillAddressConflict(int a) { if (a < 1 || a > 255) return -1; return by_addr(a) != 0; }
int LB_IsSensorConnected_Addr(int addr) { return by_addr(addr) != 0; }
int LB_IsSensorConnected_SN(const char *sn) { return by_sn(sn) != 0; }
int LB_BlinkLED_Idx(int idx) { return by_idx(idx) != 0; }
int LB_BlinkLED_Addr(int addr) { return by_addr(addr) != 0; }
int LB_BlinkLED_SN(const char *sn) { return by_sn(sn) != 0; }
int LB_InitializeSensor_Idx(int idx) { return by_idx(idx) != 0; }
int LB_InitializeSensor_Addr(int addr) { return by_addr(addr) != 0; }
int LB_InitializeSensor_SN(const char *sn) { return by_sn(sn) != 0; }

/* ---- identity, options and dates ---- */
int LB_GetSerNo_Idx(int idx, char *sn) { BY(by_idx, idx); memcpy(sn, s->sn, 6); return 1; }
int LB_GetSerNo_Addr(int addr, char *sn) { BY(by_addr, addr); memcpy(sn, s->sn, 6); return 1; }

int LB_GetFirmwareVersion(int addr, char *buf, int len)
{
    static const char *fw[NSENS] = {"2.10.4", "2.08.1"};
    BY(by_addr, addr);
    if (len < 1) return 0;
    memset(buf, 0, len);
    strncpy(buf, fw[s - S], len);
    return 1;
}

int LB_GetModelNumber_Idx(int idx, int *mn) { BY(by_idx, idx); *mn = s->model; return 1; }
int LB_GetModelNumber_Addr(int addr, int *mn) { BY(by_addr, addr); *mn = s->model; return 1; }
int LB_GetModelNumber_SN(const char *sn, int *mn) { BY(by_sn, sn); *mn = s->model; return 1; }
int LB_GetFilterOpt(const char *sn, int *st) { BY(by_sn, sn); *st = s->opt[0]; return 1; }
int LB_GetTriggerOpt(const char *sn, int *st) { BY(by_sn, sn); *st = s->opt[1]; return 1; }
int LB_GetRecorderOutOption(const char *sn, int *st) { BY(by_sn, sn); *st = s->opt[2]; return 1; }
int LB_GetCalAndWtyOption(const char *sn, int *st) { BY(by_sn, sn); *st = s->opt[3]; return 1; }
int LB_GetBestMatchOpt(const char *sn, int *st) { BY(by_sn, sn); *st = s->opt[4]; return 1; }
int LB_GetConnectorOption(const char *sn, int *ct) { BY(by_sn, sn); *ct = s->conn; return 1; }

static int get_date(const int *d, int *y, int *m, int *dd) { *y = d[0]; *m = d[1]; *dd = d[2]; return 1; }
int LB_GetWtyOptExpDate(const char *sn, int *y, int *m, int *d) { BY(by_sn, sn); return get_date(s->wty, y, m, d); }
int LB_GetCalOptExpDate(const char *sn, int *y, int *m, int *d) { BY(by_sn, sn); return get_date(s->calOpt, y, m, d); }
int LB_GetCalDueDate(const char *sn, int *y, int *m, int *d) { BY(by_sn, sn); return get_date(s->calDue, y, m, d); }
int LB_SetCalDueDate(const char *sn, int y, int m, int d)
{
    BY(by_sn, sn); IN(y, 0, 99); IN(m, 1, 12); IN(d, 1, 31);
    s->calDue[0] = y; s->calDue[1] = m; s->calDue[2] = d;
    return 1;
}

/* Password-protected factory calls: no key exists here, so they always refuse. */
int LB_SetSerialNumber(int idx, int pw, const char *sn) { (void)idx; (void)pw; (void)sn; return 0; }
int LB_SetModelNumber(const char *sn, int pw, int mn) { (void)sn; (void)pw; (void)mn; return 0; }
int LB_SetTriggerOpt(const char *sn, int pw, int st) { (void)sn; (void)pw; (void)st; return 0; }
int LB_SetFilterOpt(const char *sn, int pw, int st) { (void)sn; (void)pw; (void)st; return 0; }
int LB_SetRecorderOutOption(const char *sn, int pw, int st) { (void)sn; (void)pw; (void)st; return 0; }
int LB_SetBestMatchOpt(const char *sn, int pw, int st) { (void)sn; (void)pw; (void)st; return 0; }

/* ---- stored settings: setters check the range and store, getters return what is stored ---- */
#define GS_INT(SET, GET, f, lo, hi) \
    int SET(int addr, int v) { BY(by_addr, addr); IN(v, lo, hi); s->f = v; return 1; } \
    int GET(int addr, int *v) { BY(by_addr, addr); *v = s->f; return 1; }
#define GS_DBL(SET, GET, f, lo, hi) \
    int SET(int addr, double v) { BY(by_addr, addr); IN(v, lo, hi); s->f = v; return 1; } \
    int GET(int addr, double *v) { BY(by_addr, addr); *v = s->f; return 1; }

GS_DBL(LB_SetFrequency, LB_GetFrequency, freq, 1.0, 1e12)
GS_INT(LB_SetMeasurementPowerUnits, LB_GetMeasurementPowerUnits, units, DBM, DBREL)
GS_INT(LB_SetAverages, LB_GetAverages, avgs, 1, 1000000)
GS_INT(LB_SetAntiAliasingEnabled, LB_GetAntiAliasingEnabled, antiAlias, 0, 1)
GS_INT(LB_SetAutoPulseEnabled, LB_GetAutoPulseEnabled, autoPulse, 0, 1)
GS_DBL(LB_SetPulseCriteria, LB_GetPulseCriteria, pulseCrit, 0.01, 100.0)
GS_INT(LB_SetDutyCycleEnabled, LB_GetDutyCycleEnabled, dcEn, 0, 1)
GS_DBL(LB_SetDutyCyclePerCent, LB_GetDutyCyclePerCent, dcPct, 0.001, 100.0)
GS_INT(LB_SetOffsetEnabled, LB_GetOffsetEnabled, offEn, 0, 1)
GS_DBL(LB_SetOffset, LB_GetOffset, offset, -300.0, 300.0)
GS_INT(LB_SetResponseEnabled, LB_GetResponseEnabled, respEn, 0, 1)
GS_INT(LB_SetLimitEnabled, LB_GetLimitEnabled, limStyle, 0, 2)
GS_INT(LB_SetTTLTriggerInEnabled, LB_GetTTLTriggerInEnabled, trgInEn, 0, 1)
GS_INT(LB_SetTTLTriggerInInverted, LB_GetTTLTriggerInInverted, trgInInv, 0, 1)
GS_INT(LB_SetTTLTriggerOutEnabled, LB_GetTTLTriggerOutEnabled, trgOutEn, 0, 1)
GS_INT(LB_SetTTLTriggerOutInverted, LB_GetTTLTriggerOutInverted, trgOutInv, 0, 1)
GS_INT(LB_SetTTLTriggerInTimeOut, LB_GetTTLTriggerInTimeOut, trgInTO, 0, 3600000)
GS_INT(LB_SetRecorderOutEnabled, LB_GetRecorderOutEnabled, recEn, 0, 1)
GS_INT(PP_SetTraceAvgs, PP_GetTraceAvgs, trAvgs, 1, 1000000)
GS_INT(PP_SetAvgMode, PP_GetAvgMode, avgMode, 0, 2)
GS_DBL(PP_SetTriggerLevel, PP_GetTriggerLevel, trgLevel, -100.0, 100.0)
GS_INT(PP_SetTriggerSoure, PP_GetTriggerSoure, trgSrc, 0, 2)
GS_INT(PP_SetTriggerOut, PP_GetTriggerOut, trgOut, 0, 2)
GS_INT(PP_SetFilter, PP_GetFilter, filter, 1, 5)
GS_INT(PP_SetPoles, PP_GetPoles, poles, 0, 1)
GS_INT(PP_SetSweepTime, PP_GetSweepTime, sweepUs, 1, 10000000)
GS_INT(PP_SetSweepDelay, PP_GetSweepDelay, delayPs, 0, 2147483647)
GS_INT(PP_SetSweepDelayMode, PP_GetSweepDelayMode, delayMode, 0, 1)
GS_INT(PP_SetTimeOut, PP_GetTimeOut, timeOut, 0, 3600000)
GS_DBL(PP_SetMeasurementThreshold, PP_GetMeasurementThreshold, measThr, 0.0, 200.0)

int LB_SetCWReference(int addr, double p, int u)
{
    BY(by_addr, addr); IN(u, DBM, V);
    if (isnan(to_dbm(p, u))) return 0;
    s->cwRef = p; s->cwRefUnits = u;
    return 1;
}
int LB_GetCWReference(int addr, double *p, int *u) { BY(by_addr, addr); *p = s->cwRef; *u = s->cwRefUnits; return 1; }

int LB_SetPulseReference(int addr, double pulse, double peak, double avg, double dc, int u)
{
    BY(by_addr, addr); IN(u, DBM, V);
    if (isnan(to_dbm(pulse, u) + to_dbm(peak, u) + to_dbm(avg, u))) return 0;
    s->plsRef[0] = pulse; s->plsRef[1] = peak; s->plsRef[2] = avg; s->plsRef[3] = dc; s->plsRefUnits = u;
    return 1;
}
int LB_GetPulseReference(int addr, double *pulse, double *peak, double *avg, double *dc, int *u)
{
    BY(by_addr, addr);
    *pulse = s->plsRef[0]; *peak = s->plsRef[1]; *avg = s->plsRef[2]; *dc = s->plsRef[3]; *u = s->plsRefUnits;
    return 1;
}

int LB_GetResponse(int addr, ResponsePoints *r, int *n)
{
    BY(by_addr, addr);
    if (*n < 1) return 0;
    if (*n > s->nResp) *n = s->nResp;
    memcpy(r, s->resp, *n * sizeof *r);
    return 1;
}
int LB_SetResponse(int addr, ResponsePoints *r, int n)
{
    BY(by_addr, addr); IN(n, 1, MAXRESP);
    for (int k = 1; k < n; k++) if (r[k].Frequency <= r[k - 1].Frequency) return 0;
    memcpy(s->resp, r, n * sizeof *r); s->nResp = n;
    return 1;
}

int LB_SetSingleSidedLimit(int addr, double lim, int u, int rule)
{
    BY(by_addr, addr); IN(u, DBM, V); IN(rule, 0, 3);
    if (isnan(to_dbm(lim, u))) return 0;
    s->ssLim = lim; s->ssUnits = u; s->ssRule = rule;
    return 1;
}
int LB_GetSingleSidedLimit(int addr, double *lim, int *u, int *rule)
{
    BY(by_addr, addr); *lim = s->ssLim; *u = s->ssUnits; *rule = s->ssRule; return 1;
}
int LB_SetDoubleSidedLimit(int addr, double lo, double hi, int u, int rule)
{
    BY(by_addr, addr); IN(u, DBM, V); IN(rule, 0, 3);
    if (isnan(to_dbm(lo, u) + to_dbm(hi, u)) || to_dbm(lo, u) > to_dbm(hi, u)) return 0;
    s->dsLo = lo; s->dsHi = hi; s->dsUnits = u; s->dsRule = rule;
    return 1;
}
int LB_GetDoubleSidedLimit(int addr, double *lo, double *hi, int *u, int *rule)
{
    BY(by_addr, addr); *lo = s->dsLo; *hi = s->dsHi; *u = s->dsUnits; *rule = s->dsRule; return 1;
}

int LB_SetRecorderOutSetup(int addr, double lo, double hi, int u)
{
    BY(by_addr, addr); IN(u, DBM, DBREL);
    s->recLo = lo; s->recHi = hi; s->recUnits = u;
    return 1;
}
int LB_GetRecorderOutSetup(int addr, double *lo, double *hi, int *u)
{
    BY(by_addr, addr); *lo = s->recLo; *hi = s->recHi; *u = s->recUnits; return 1;
}

/* ---- measurements ---- */
int LB_MeasureCW_PF(int addr, double *p, int *pf)
{
    double d;
    BY(by_addr, addr);
    d = avg_dbm(s);
    if (s->dcEn) d -= 10.0 * log10(s->dcPct / 100.0);   /* reads the pulse power from the average */
    *p = from_dbm(d, s->units, to_dbm(s->cwRef, s->cwRefUnits));
    *pf = pass_fail(s, d);
    return 1;
}
int LB_MeasureCW(int addr, double *p) { int pf; return LB_MeasureCW_PF(addr, p, &pf); }

int LB_MeasurePulse_PF(int addr, double *pulse, double *peak, double *avg, double *dc, int *pf)
{
    double pk;
    BY(by_addr, addr);
    pk = power_at(s, 0.0);   /* flat-topped pulses: pulse power equals peak power */
    *pulse = from_dbm(pk, s->units, to_dbm(s->plsRef[0], s->plsRefUnits));
    *peak = from_dbm(pk, s->units, to_dbm(s->plsRef[1], s->plsRefUnits));
    *avg = from_dbm(avg_dbm(s), s->units, to_dbm(s->plsRef[2], s->plsRefUnits));
    *dc = s->widthUs / s->periodUs;
    *pf = pass_fail(s, pk);
    return 1;
}
int LB_MeasurePulse(int addr, double *pulse, double *peak, double *avg, double *dc)
{
    int pf; return LB_MeasurePulse_PF(addr, pulse, peak, avg, dc, &pf);
}

int LB_MeasureBurst_DBM(int addr, int delayUs, int timeUs, int trigExt, double *peak, double *avg, double *min)
{
    double sum = 0, d, t;
    int k, n = 2000;
    BY(by_addr, addr);
    if (delayUs < 0 || timeUs < 1 || (trigExt && !s->trgInEn)) return 0;
    *peak = -1e9; *min = 1e9;
    for (k = 0; k < n; k++) {
        t = delayUs + (k + 0.5) * timeUs / n;
        d = power_at(s, t);
        sum += dbm2w(d);
        if (d > *peak) *peak = d;
        if (d < *min) *min = d;
    }
    *avg = w2dbm(sum / n);
    return 1;
}

/* Diagnostic readings are plain fixed numbers. */
int LB_DiagCW(int addr, int avgs, double *l1T, double *l2T, double *p1T, double *p2T, double *l1A, double *l1PW,
              double *p1A, double *p2A, double *l1TW, double *l2TW, double *l2A, double *l2PW)
{
    BY(by_addr, addr); IN(avgs, 1, 1000000);
    *l1T = 2510; *l2T = 2490; *p1T = 2475; *p2T = 2480; *l1A = 51.25; *l1PW = 1.5; *p1A = 30211; *p2A = 30187;
    *l1TW = 1200; *l2TW = 1180; *l2A = 50.75; *l2PW = 1.5;
    return 1;
}
int LB_DiagStoreCoeff(int addr) { return by_addr(addr) != 0; }
int LB_DiagGetRawBuff(int addr, double *i1, double *d1, double *i2, double *d2)
{
    BY(by_addr, addr);
    i1[0] = i2[0] = 126; i1[1] = 1; i2[1] = 2;
    for (int k = 0; k < 126; k++) { d1[k] = 2048 + k; d2[k] = 2048 - k; }
    return 1;
}

/* ---- pulse profiling: traces ---- */
static double t0_of(Sensor *s) { return (s->delayMode ? s->delayPs * 1e-6 : 0.0) - 0.1 * s->sweepUs; }
static double dt_of(Sensor *s) { return (double)s->sweepUs / TRLEN; }

/* Takes a sweep into tr; fails when the set trigger never fires. */
static int sweep(Sensor *s, double *tr)
{
    if ((s->trgSrc == 1 && s->trgLevel > power_at(s, 0.0)) || (s->trgSrc == 2 && !s->trgInEn)) return 0;
    for (int k = 0; k < TRLEN; k++) tr[k] = power_at(s, t0_of(s) + k * dt_of(s));
    return 1;
}

int PP_GetTraceLength(int addr) { BY(by_addr, addr); return TRLEN; }
int PP_GetAnalysisTraceLength(int addr) { BY(by_addr, addr); return s->anLen; }

int PP_GetTrace(int addr, double *buf, int len, int *count)
{
    double tr[TRLEN];
    BY(by_addr, addr);
    *count = 0;
    if (len < 1 || !sweep(s, tr)) return 0;
    *count = len < TRLEN ? len : TRLEN;
    memcpy(buf, tr, *count * sizeof *buf);
    return 1;
}

int PP_CurrTrace2AnalysisTrace(int addr, double *buf, int len)
{
    BY(by_addr, addr);
    if (!sweep(s, s->an)) return 0;
    s->anLen = TRLEN; s->anT0 = t0_of(s); s->anDt = dt_of(s);
    if (len > 0) memcpy(buf, s->an, (len < TRLEN ? len : TRLEN) * sizeof *buf);
    return s->anLen;
}

/* Pulses of the analysis trace: runs within the pulse criteria of its top. Fills run starts/ends. */
static int pulses(Sensor *s, int *st, int *en)
{
    double top = -1e9; int k, n = 0;
    for (k = 0; k < s->anLen; k++) if (s->an[k] > top) top = s->an[k];
    for (k = 0; k < s->anLen; k++) {
        if (s->an[k] < top - s->pulseCrit) continue;
        if (k == 0 || s->an[k - 1] < top - s->pulseCrit) st[n++] = k;
        en[n - 1] = k;
    }
    return n;
}

/* Peaks: the highest point of each pulse, kept when within the measurement threshold of the top. */
static int peaks(Sensor *s, Peak *p)
{
    int st[TRLEN], en[TRLEN], n = pulses(s, st, en), m = 0, k, j;
    double top = -1e9;
    for (k = 0; k < n; k++) {
        p[m].trIdx = st[k];
        for (j = st[k]; j <= en[k]; j++) if (s->an[j] > s->an[p[m].trIdx]) p[m].trIdx = j;
        p[m].value = s->an[p[m].trIdx];
        if (p[m].value > top) top = p[m].value;
        m++;
    }
    for (k = j = 0; k < m; k++) if (p[k].value >= top - s->measThr) p[j++] = p[k];
    return j;
}

static int get_peaks(int addr, Peak *out, int len, int *count, int byVal)
{
    Peak p[TRLEN], t; int n, k, j;
    BY(by_addr, addr);
    *count = 0;
    if (!s->anLen || len < 1) return 0;
    n = peaks(s, p);
    for (k = 1; byVal && k < n; k++)   /* highest first */
        for (j = k; j > 0 && p[j].value > p[j - 1].value; j--) { t = p[j]; p[j] = p[j - 1]; p[j - 1] = t; }
    *count = n < len ? n : len;
    memcpy(out, p, *count * sizeof *out);
    return 1;
}
int PP_GetPeaks_Idx(int addr, Peak *p, int len, int *count) { return get_peaks(addr, p, len, count, 0); }
int PP_GetPeaks_Val(int addr, Peak *p, int len, int *count) { return get_peaks(addr, p, len, count, 1); }

/* Edges of the first pulse crossing threshold per cent of the top power; positions in points. */
static int edges(Sensor *s, double pct, int *l, int *r)
{
    double top = -1e9, lvl; int k;
    if (!s->anLen || pct <= 0 || pct > 100) return 0;
    for (k = 0; k < s->anLen; k++) if (s->an[k] > top) top = s->an[k];
    lvl = w2dbm(dbm2w(top) * pct / 100.0);
    for (k = 1; k < s->anLen && !(s->an[k - 1] < lvl && s->an[k] >= lvl); k++) ;
    if (k >= s->anLen) return 0;
    *l = k;
    for (; k + 1 < s->anLen && s->an[k + 1] >= lvl; k++) ;
    if (k + 1 >= s->anLen) return 0;
    *r = k;
    return 1;
}
int PP_GetPulseEdgesPosition(int addr, int pct, int *l, int *r) { BY(by_addr, addr); return edges(s, pct, l, r); }
int PP_GetPulseEdgesTime(int addr, double pct, double *lt, double *rt)
{
    int l, r;
    BY(by_addr, addr);
    if (!edges(s, pct, &l, &r)) return 0;
    *lt = s->anT0 + l * s->anDt; *rt = s->anT0 + r * s->anDt;
    return 1;
}

/* ---- markers on the analysis trace ---- */
#define MKR(m) BY(by_addr, addr); if (m < 0 || m >= NMKR || !s->anLen) return 0;

int PP_SetMarkerMode(int addr, int m, int mode) { BY(by_addr, addr); IN(m, 0, NMKR - 1); IN(mode, 0, 2); s->mkrMode[m] = mode; return 1; }
int PP_GetMarkerMode(int addr, int m, int *mode) { BY(by_addr, addr); IN(m, 0, NMKR - 1); *mode = s->mkrMode[m]; return 1; }
int PP_SetMarkerPosition(int addr, int m, int pos) { MKR(m); IN(pos, 0, s->anLen - 1); s->mkrPos[m] = pos; return 1; }
int PP_GetMarkerPosition(int addr, int m, int *pos) { MKR(m); *pos = s->mkrPos[m]; return 1; }
int PP_GetMarkerAmp(int addr, int m, double *a) { MKR(m); *a = s->an[s->mkrPos[m]]; return 1; }
int PP_GetMarkerPositionTime(int addr, int m, double *t) { MKR(m); *t = s->anT0 + s->mkrPos[m] * s->anDt; return 1; }
int PP_GetMarkerDeltaAmp(int addr, int m, double *a) { MKR(m); *a = s->an[s->mkrPos[m]] - s->an[s->mkrPos[0]]; return 1; }
int PP_GetMarkerDeltaTime(int addr, int m, double *t) { MKR(m); *t = (s->mkrPos[m] - s->mkrPos[0]) * s->anDt; return 1; }

enum { TO_PK, TO_LOWEST, TO_FIRST, TO_LAST, TO_PREV, TO_NEXT, TO_HIGHER, TO_LOWER };

/* Moves marker m to the chosen peak; returns its trace index, 0 when there is none. */
static int move(int addr, int m, int how)
{
    Peak p[TRLEN]; int n, k, b = -1, pos; double a;
    MKR(m);
    n = peaks(s, p); pos = s->mkrPos[m]; a = s->an[pos];
    for (k = 0; k < n; k++) {
        Peak *c = &p[k], *o = b < 0 ? 0 : &p[b];
        int better = 0;
        switch (how) {
        case TO_PK: better = !o || c->value > o->value; break;
        case TO_LOWEST: better = !o || c->value < o->value; break;
        case TO_FIRST: better = !o; break;
        case TO_LAST: better = 1; break;
        case TO_PREV: better = c->trIdx < pos; break;
        case TO_NEXT: better = c->trIdx > pos && !o; break;
        case TO_HIGHER: better = c->value > a && (!o || c->value < o->value); break;
        case TO_LOWER: better = c->value < a && (!o || c->value > o->value); break;
        }
        if (better) b = k;
    }
    if (b < 0) return 0;
    s->mkrPos[m] = p[b].trIdx;
    return p[b].trIdx;
}
int PP_MarkerToPk(int addr, int m) { return move(addr, m, TO_PK); }
int PP_MarkerToLowestPk(int addr, int m) { return move(addr, m, TO_LOWEST); }
int PP_MarkerToFirstPk(int addr, int m) { return move(addr, m, TO_FIRST); }
int PP_MarkerToLastPk(int addr, int m) { return move(addr, m, TO_LAST); }
int PP_MarkerPrevPk(int addr, int m) { return move(addr, m, TO_PREV); }
int PP_MarkerNextPk(int addr, int m) { return move(addr, m, TO_NEXT); }
int PP_MarkerPkHigher(int addr, int m) { return move(addr, m, TO_HIGHER); }
int PP_MarkerPkLower(int addr, int m) { return move(addr, m, TO_LOWER); }

/* ---- gates: gate g spans pulse g of the analysis trace ---- */
static int gate(int addr, int g, double *pulse, double *top)
{
    int st[TRLEN], en[TRLEN], n, k; double sum = 0;
    BY(by_addr, addr);
    n = s->anLen ? pulses(s, st, en) : 0;
    if (g < 0 || g >= n) return 0;
    *top = -1e9;
    for (k = st[g]; k <= en[g]; k++) { sum += dbm2w(s->an[k]); if (s->an[k] > *top) *top = s->an[k]; }
    *pulse = w2dbm(sum / (en[g] - st[g] + 1));
    return 1;
}
int PP_GetGatePulsePower(int addr, int g, double *p) { double top; return gate(addr, g, p, &top); }
int PP_GetGateOverShoot(int addr, int g, double *o)
{
    double p, top;
    if (!gate(addr, g, &p, &top)) return 0;
    *o = top - p;
    return 1;
}
