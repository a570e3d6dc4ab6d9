/* Stands in for the NF-e library ACBrNFe32 (certificate store and the government NF-e servers):
   keeps its configuration in an INI file and holds no certificate. Cancellations, events
   (correction letters, recipient's manifests) and the voiding of numbers get the authority's
   answer: the request is checked as the authority checks it (access key and its check digit,
   author CNPJ, UF, sequence, text lengths, a repeated event or range, a cancelled note), an
   accepted one is saved as its XML file in a YYYYMM folder under the configured folder (NFe
   PathEvento / PathInu, else PathSalvar, else the configuration file's folder), and the answer
   carries its status, protocol (computed from the key or the numbers) and file. DF-e
   distribution is empty. A loaded NF-e XML is printed as a plain one-page PDF of its data.
   Build: cc -shared -fPIC -o libACBrNFe32.so ACBrNFe32.c */
#include <stdio.h>
#include <stdlib.h>
#include <string.h>
#include <strings.h>
#include <stdint.h>
#include <ctype.h>
#include <time.h>
#include <sys/stat.h>

#define MAXCHAVES 256
static char secoes[MAXCHAVES][64], chaves[MAXCHAVES][64], *valores[MAXCHAVES];
static int nchaves = 0;
static char arquivo[1024] = "";
static char *ultimo = NULL;
static int eventos = 0;

/* The program names files Windows-style (folder\file): the folder separator becomes '/'. */
static void caminho(char *destino, size_t tamanho, const char *nome) {
    snprintf(destino, tamanho, "%s", nome ? nome : "");
    for (char *p = destino; *p; p++) if (*p == '\\') *p = '/';
}

static void guardar(const char *texto) {
    free(ultimo);
    ultimo = strdup(texto);
}

/* Copies the reply into the caller's buffer; *tamanho gets the reply's full length. */
static intptr_t responder(const char *texto, char *buffer, int *tamanho) {
    int n = (int)strlen(texto);
    guardar(texto);
    if (buffer && tamanho && *tamanho > 0) {
        int c = n < *tamanho - 1 ? n : *tamanho - 1;
        memcpy(buffer, texto, c);
        buffer[c] = 0;
    }
    if (tamanho) *tamanho = n;
    return 0;
}

static void gravar(const char *secao, const char *chave, const char *valor) {
    int i;
    for (i = 0; i < nchaves; i++)
        if (!strcasecmp(secoes[i], secao) && !strcasecmp(chaves[i], chave)) break;
    if (i == nchaves) {
        if (nchaves == MAXCHAVES) return;
        snprintf(secoes[i], 64, "%s", secao);
        snprintf(chaves[i], 64, "%s", chave);
        valores[i] = NULL;
        nchaves++;
    }
    free(valores[i]);
    valores[i] = strdup(valor);
}

static void ler_arquivo(const char *nome) {
    char linha[65536], secao[64] = "";
    FILE *f = fopen(nome, "r");
    if (!f) return;
    while (fgets(linha, sizeof linha, f)) {
        linha[strcspn(linha, "\r\n")] = 0;
        char *igual = strchr(linha, '=');
        if (linha[0] == '[') {
            char *fim = strchr(linha, ']');
            if (fim) { *fim = 0; snprintf(secao, 64, "%s", linha + 1); }
        } else if (igual) {
            *igual = 0;
            gravar(secao, linha, igual + 1);
        }
    }
    fclose(f);
}

intptr_t NFE_Inicializar(const char *eArqConfig, const char *eChaveCrypt) {
    nchaves = 0;
    caminho(arquivo, sizeof arquivo, eArqConfig);
    if (arquivo[0]) ler_arquivo(arquivo);
    guardar("");
    return 0;
}

intptr_t NFE_Finalizar(void) {
    for (int i = 0; i < nchaves; i++) free(valores[i]);
    nchaves = 0;
    eventos = 0;
    return 0;
}

intptr_t NFE_ConfigGravarValor(const char *eSessao, const char *eChave, const char *sValor) {
    gravar(eSessao, eChave, sValor ? sValor : "");
    return 0;
}

intptr_t NFE_ConfigGravar(const char *eArqConfig) {
    char nome[1024];
    caminho(nome, sizeof nome, eArqConfig && eArqConfig[0] ? eArqConfig : arquivo);
    FILE *f = fopen(nome, "w");
    if (!f) { guardar("Nao foi possivel gravar o arquivo de configuracao."); return -5; }
    for (int s = 0; s < nchaves; s++) {
        int primeira = 1;
        for (int j = 0; j < s; j++) if (!strcasecmp(secoes[j], secoes[s])) primeira = 0;
        if (!primeira) continue;
        fprintf(f, "[%s]\n", secoes[s]);
        for (int i = s; i < nchaves; i++)
            if (!strcasecmp(secoes[i], secoes[s])) fprintf(f, "%s=%s\n", chaves[i], valores[i]);
        fprintf(f, "\n");
    }
    fclose(f);
    return 0;
}

intptr_t NFE_UltimoRetorno(char *buffer, int *bufferLen) {
    char *texto = strdup(ultimo ? ultimo : "");
    responder(texto, buffer, bufferLen);
    free(texto);
    return 0;
}

/* No certificate is installed: an empty list. */
intptr_t NFE_ObterCertificados(char *sResposta, int *esTamanho) {
    return responder("", sResposta, esTamanho);
}

#define MAXEVENTOS 20
static char *eventos_ini[MAXEVENTOS];

static const char *UFS[][2] = {{"RO","11"},{"AC","12"},{"AM","13"},{"RR","14"},{"PA","15"},{"AP","16"},{"TO","17"},
    {"MA","21"},{"PI","22"},{"CE","23"},{"RN","24"},{"PB","25"},{"PE","26"},{"AL","27"},{"SE","28"},{"BA","29"},
    {"MG","31"},{"ES","32"},{"RJ","33"},{"SP","35"},{"PR","41"},{"SC","42"},{"RS","43"},{"MS","50"},{"MT","51"},
    {"GO","52"},{"DF","53"}};

/* A key of the configuration, "" when it is not set. */
static const char *valor(const char *secao, const char *chave) {
    for (int i = 0; i < nchaves; i++)
        if (!strcasecmp(secoes[i], secao) && !strcasecmp(chaves[i], chave)) return valores[i];
    return "";
}

/* A key of one section of an INI text, "" when it is missing. */
static void ini_valor(const char *texto, const char *secao, const char *chave, char *destino, size_t n) {
    char atual[64] = "";
    destino[0] = 0;
    for (const char *p = texto; *p; ) {
        const char *fim = p + strcspn(p, "\r\n");
        const char *igual = memchr(p, '=', fim - p);
        if (*p == '[') {
            const char *f = memchr(p, ']', fim - p);
            if (f) snprintf(atual, sizeof atual, "%.*s", (int)(f - p - 1), p + 1);
        } else if (igual && !strcasecmp(atual, secao) && (size_t)(igual - p) == strlen(chave) && !strncasecmp(p, chave, igual - p)) {
            snprintf(destino, n, "%.*s", (int)(fim - igual - 1), igual + 1);
        }
        p = fim;
        while (*p == '\r' || *p == '\n') p++;
    }
}

static void so_digitos(char *destino, size_t n, const char *texto) {
    size_t j = 0;
    for (; texto && *texto && j + 1 < n; texto++) if (isdigit((unsigned char)*texto)) destino[j++] = *texto;
    destino[j] = 0;
}

/* 44 digits whose last one is the modulus-11 check digit (weights 2 to 9 from the right). */
static int chave_valida(const char *chave) {
    int soma = 0, dv;
    if (strlen(chave) != 44) return 0;
    for (int i = 0; i < 44; i++) if (!isdigit((unsigned char)chave[i])) return 0;
    for (int i = 0; i < 43; i++) soma += (chave[42 - i] - '0') * (2 + i % 8);
    dv = 11 - soma % 11;
    if (dv >= 10) dv = 0;
    return dv == chave[43] - '0';
}

/* ACBrLib's Ambiente 0 is production (tpAmb 1); otherwise homologation (2). */
static int ambiente(void) { return valor("NFe", "Ambiente")[0] == '0' ? 1 : 2; }

static void agora(char *destino, size_t n, const char *formato) {
    time_t t = time(NULL);
    strftime(destino, n, formato, localtime(&t));
}

static void escapar(char *destino, size_t n, const char *texto) {
    size_t j = 0;
    for (; *texto && j + 7 < n; texto++) {
        const char *e = *texto == '&' ? "&amp;" : *texto == '<' ? "&lt;" : *texto == '>' ? "&gt;" : NULL;
        if (e) { strcpy(destino + j, e); j += strlen(e); } else destino[j++] = *texto;
    }
    destino[j] = 0;
}

/* The file the authority's answer is kept in, as the program names paths (folder\YYYYMM\name):
   the folder of PathEvento or PathInu, else PathSalvar, else the configuration file's folder. */
static void arquivo_retorno(const char *pasta, const char *nome, char *destino, size_t n) {
    char base[1024], mes[8];
    const char *p = valor("NFe", pasta);
    if (!p[0]) p = valor("NFe", "PathSalvar");
    if (p[0]) snprintf(base, sizeof base, "%s", p);
    else {
        snprintf(base, sizeof base, "%s", arquivo);
        char *barra = strrchr(base, '/');
        if (barra) *barra = 0; else strcpy(base, ".");
    }
    size_t l = strlen(base);
    while (l > 1 && (base[l - 1] == '\\' || base[l - 1] == '/')) base[--l] = 0;
    agora(mes, sizeof mes, "%Y%m");
    snprintf(destino, n, "%s\\%s\\%s", base, mes, nome);
}

static int existe(const char *nome) {
    char real[1200];
    struct stat st;
    caminho(real, sizeof real, nome);
    return stat(real, &st) == 0;
}

static int salvar(const char *nome, const char *xml) {
    char real[1200];
    caminho(real, sizeof real, nome);
    for (char *q = real + 1; *q; q++) if (*q == '/') { *q = 0; mkdir(real, 0777); *q = '/'; }
    FILE *f = fopen(real, "w");
    if (!f) return 0;
    fputs(xml, f);
    fclose(f);
    return 1;
}

static const char *descricao_evento(const char *tp) {
    if (!strcmp(tp, "110110")) return "Carta de Correcao";
    if (!strcmp(tp, "110111")) return "Cancelamento";
    if (!strcmp(tp, "210200")) return "Confirmacao da Operacao";
    if (!strcmp(tp, "210210")) return "Ciencia da Operacao";
    if (!strcmp(tp, "210220")) return "Desconhecimento da Operacao";
    if (!strcmp(tp, "210240")) return "Operacao nao Realizada";
    return NULL;
}

/* One event as the authority judges it; its answer goes into resposta under section secao. */
static void registrar_evento(const char *secao, const char *cOrgao, const char *cnpj, const char *chave, const char *dhEvento,
                             const char *tp, int seq, const char *texto, char *resposta, size_t tam) {
    static char xml[16384];
    char cnpj_d[32], salvo[1200], cancelado[1200], nome[128], prot[32] = "", dhreg[40], texto_x[8192];
    const char *desc = descricao_evento(tp);
    int nacional = tp[0] == '2', cstat = 135, tpamb = ambiente();
    const char *motivo = "Evento registrado e vinculado a NF-e";
    size_t ltexto = strlen(texto);

    so_digitos(cnpj_d, sizeof cnpj_d, cnpj);
    snprintf(nome, sizeof nome, "%s%s%02d-procEventoNFe.xml", tp, chave, seq);
    arquivo_retorno("PathEvento", nome, salvo, sizeof salvo);
    snprintf(nome, sizeof nome, "110111%s01-procEventoNFe.xml", chave);
    arquivo_retorno("PathEvento", nome, cancelado, sizeof cancelado);
    agora(dhreg, sizeof dhreg, "%Y-%m-%dT%H:%M:%S-03:00");

    if (!chave_valida(chave)) { cstat = 236; motivo = "Rejeicao: Chave de Acesso invalida (digito verificador ou tamanho)"; }
    else if (!desc) { cstat = 491; motivo = "Rejeicao: O tpEvento informado invalido"; }
    else if (nacional ? strcmp(cOrgao, "91") != 0 : strncmp(cOrgao, chave, 2) != 0 || strlen(cOrgao) != 2) {
        cstat = 250; motivo = "Rejeicao: UF diverge da UF autorizadora";
    }
    else if (!nacional && strncmp(cnpj_d, chave + 6, 14) != 0) { cstat = 574; motivo = "Rejeicao: O autor do evento diverge do emissor da NF-e"; }
    else if (seq < 1 || seq > 20) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (nSeqEvento fora de 1 a 20)"; }
    else if (!strcmp(tp, "110110") && (ltexto < 15 || ltexto > 1000)) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (xCorrecao deve ter de 15 a 1000 caracteres)"; }
    else if ((!strcmp(tp, "110111") || !strcmp(tp, "210240")) && (ltexto < 15 || ltexto > 255)) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (xJust deve ter de 15 a 255 caracteres)"; }
    else if (existe(salvo)) { cstat = 573; motivo = "Rejeicao: Duplicidade de Evento"; }
    else if (!nacional && existe(cancelado)) { cstat = 218; motivo = "Rejeicao: NF-e ja esta cancelada na base de dados da SEFAZ"; }

    if (cstat == 135) {
        char ano[8];
        agora(ano, sizeof ano, "%y");
        /* Protocol: 1, the key's UF, the year, the note's number and the sequence's last digit. */
        snprintf(prot, sizeof prot, "1%.2s%s%.9s%d", chave, ano, chave + 25, seq % 10);
        escapar(texto_x, sizeof texto_x, texto);
        char det[8500] = "";
        if (!strcmp(tp, "110110"))
            snprintf(det, sizeof det, "<xCorrecao>%s</xCorrecao><xCondUso>A Carta de Correcao e disciplinada pelo paragrafo 1o-A do art. 7o do Convenio S/N, de 15 de dezembro de 1970</xCondUso>", texto_x);
        else if (ltexto)
            snprintf(det, sizeof det, "<xJust>%s</xJust>", texto_x);
        snprintf(xml, sizeof xml,
            "<procEventoNFe versao=\"1.00\" xmlns=\"http://www.portalfiscal.inf.br/nfe\"><evento versao=\"1.00\"><infEvento Id=\"ID%s%s%02d\">"
            "<cOrgao>%s</cOrgao><tpAmb>%d</tpAmb><CNPJ>%s</CNPJ><chNFe>%s</chNFe><dhEvento>%s</dhEvento><tpEvento>%s</tpEvento>"
            "<nSeqEvento>%d</nSeqEvento><verEvento>1.00</verEvento><detEvento versao=\"1.00\"><descEvento>%s</descEvento>%s</detEvento>"
            "</infEvento></evento><retEvento versao=\"1.00\"><infEvento><tpAmb>%d</tpAmb><verAplic>ACBrNFe32</verAplic><cOrgao>%s</cOrgao>"
            "<cStat>135</cStat><xMotivo>%s</xMotivo><chNFe>%s</chNFe><tpEvento>%s</tpEvento><xEvento>%s</xEvento><nSeqEvento>%d</nSeqEvento>"
            "<dhRegEvento>%s</dhRegEvento><nProt>%s</nProt></infEvento></retEvento></procEventoNFe>",
            tp, chave, seq, cOrgao, tpamb, cnpj_d, chave, dhEvento, tp, seq, desc, det, tpamb, cOrgao, motivo, chave, tp, desc, seq, dhreg, prot);
        if (!salvar(salvo, xml)) { cstat = 999; motivo = "Rejeicao: Erro nao catalogado (o retorno nao pode ser gravado)"; prot[0] = 0; }
    }
    size_t l = strlen(resposta);
    snprintf(resposta + l, tam - l,
        "[%s]\ntpAmb=%d\nverAplic=ACBrNFe32\ncOrgao=%s\nCStat=%d\nXMotivo=%s\nchNFe=%s\ntpEvento=%s\nxEvento=%s\nnSeqEvento=%d\n"
        "dhRegEvento=%s\nnProt=%s\n",
        secao, tpamb, cOrgao, cstat, motivo, chave, tp, desc ? desc : "", seq, cstat == 135 ? dhreg : "", prot);
    if (cstat == 135) {
        l = strlen(resposta);
        snprintf(resposta + l, tam - l, "Arquivo=%s\nXML=%s\n", salvo, xml);
    }
    strncat(resposta, "\n", tam - strlen(resposta) - 1);
}

static void limpar_eventos(void) {
    for (int i = 0; i < eventos; i++) free(eventos_ini[i]);
    eventos = 0;
}

intptr_t NFE_LimparListaEventos(void) { limpar_eventos(); return 0; }

/* The event as INI text, or the name of a file holding it. */
intptr_t NFE_CarregarEventoINI(const char *eArquivoOuINI) {
    char nome[1024];
    caminho(nome, sizeof nome, eArquivoOuINI);
    if (eventos == MAXEVENTOS) { guardar("Limite de 20 eventos por lote excedido."); return -1; }
    FILE *f = strchr(eArquivoOuINI, '\n') ? NULL : fopen(nome, "r");
    if (f) {
        static char texto[65536];
        size_t n = fread(texto, 1, sizeof texto - 1, f);
        texto[n] = 0;
        fclose(f);
        eventos_ini[eventos++] = strdup(texto);
    } else {
        eventos_ini[eventos++] = strdup(eArquivoOuINI ? eArquivoOuINI : "");
    }
    return 0;
}

/* Each loaded event (sections EVENTO001 to EVENTO020) is judged on its own; the batch is processed. */
intptr_t NFE_EnviarEvento(int ALote, char *sResposta, int *esTamanho) {
    static char resposta[262144];
    char secao[16], cOrgao[8], cnpj[32], chave[64], dh[40], tp[16], seq[8], texto[2048];
    int n = 0;
    snprintf(resposta, sizeof resposta, "[EVENTO]\nidLote=%d\ntpAmb=%d\nverAplic=ACBrNFe32\n", ALote, ambiente());
    size_t cab = strlen(resposta);
    strncat(resposta, "\n", sizeof resposta - strlen(resposta) - 1);
    for (int i = 0; i < eventos; i++) {
        for (int k = 1; k <= MAXEVENTOS; k++) {
            snprintf(secao, sizeof secao, "EVENTO%03d", k);
            ini_valor(eventos_ini[i], secao, "chNFe", chave, sizeof chave);
            if (!chave[0]) continue;
            ini_valor(eventos_ini[i], secao, "cOrgao", cOrgao, sizeof cOrgao);
            ini_valor(eventos_ini[i], secao, "CNPJ", cnpj, sizeof cnpj);
            ini_valor(eventos_ini[i], secao, "dhEvento", dh, sizeof dh);
            ini_valor(eventos_ini[i], secao, "tpEvento", tp, sizeof tp);
            ini_valor(eventos_ini[i], secao, "nSeqEvento", seq, sizeof seq);
            ini_valor(eventos_ini[i], secao, !strcmp(tp, "110110") ? "xCorrecao" : "xJust", texto, sizeof texto);
            snprintf(secao, sizeof secao, "EVENTO%03d", ++n);
            registrar_evento(secao, cOrgao, cnpj, chave, dh, tp, atoi(seq), texto, resposta, sizeof resposta);
        }
    }
    char lote[160];
    snprintf(lote, sizeof lote, n ? "CStat=128\nXMotivo=Lote de Evento Processado\n" : "CStat=215\nXMotivo=Rejeicao: Falha no schema XML (lote sem evento)\n");
    memmove(resposta + cab + strlen(lote), resposta + cab, strlen(resposta + cab) + 1);
    memcpy(resposta + cab, lote, strlen(lote));
    return responder(resposta, sResposta, esTamanho);
}

/* The cancellation event (110111, sequence 1) of the note with key eChave, by the issuer eCNPJ. */
intptr_t NFE_Cancelar(const char *eChave, const char *AJustificativa, const char *eCNPJ, int ALote, char *sResposta, int *esTamanho) {
    static char resposta[32768];
    char cOrgao[3], dh[40];
    snprintf(cOrgao, sizeof cOrgao, "%.2s", eChave ? eChave : "");
    agora(dh, sizeof dh, "%Y-%m-%dT%H:%M:%S-03:00");
    resposta[0] = 0;
    registrar_evento("Cancelamento", cOrgao, eCNPJ ? eCNPJ : "", eChave ? eChave : "", dh, "110111", 1,
                     AJustificativa ? AJustificativa : "", resposta, sizeof resposta);
    return responder(resposta, sResposta, esTamanho);
}

/* Voiding of the numbers NumeroInicial to NumeroFinal of a serie, in the UF of the configuration (DFe/UF). */
intptr_t NFE_Inutilizar(const char *ACNPJ, const char *AJustificativa, int Ano, int Modelo, int Serie, int NumeroInicial, int NumeroFinal, char *sResposta, int *esTamanho) {
    static char resposta[32768], xml[8192];
    char cnpj[32], id[64], nome[128], salvo[1200], prot[32] = "", dhreg[40], just[1024], cuf[3] = "";
    const char *uf = valor("DFe", "UF"), *motivo = "Inutilizacao de numero homologado";
    int cstat = 102, tpamb = ambiente();
    size_t ljust = strlen(AJustificativa ? AJustificativa : "");

    for (size_t i = 0; i < sizeof UFS / sizeof UFS[0]; i++) if (!strcasecmp(uf, UFS[i][0]) || !strcmp(uf, UFS[i][1])) strcpy(cuf, UFS[i][1]);
    if (!cuf[0]) { guardar("UF do emitente nao configurada (DFe, UF)."); return -10; }
    so_digitos(cnpj, sizeof cnpj, ACNPJ);
    Ano %= 100;
    snprintf(id, sizeof id, "%s%02d%s%02d%03d%09d%09d", cuf, Ano, cnpj, Modelo, Serie, NumeroInicial, NumeroFinal);
    snprintf(nome, sizeof nome, "%s-procInutNFe.xml", id);
    arquivo_retorno("PathInu", nome, salvo, sizeof salvo);
    agora(dhreg, sizeof dhreg, "%Y-%m-%dT%H:%M:%S-03:00");

    if (strlen(cnpj) != 14) { cstat = 207; motivo = "Rejeicao: CNPJ do emitente invalido"; }
    else if (Modelo != 55 && Modelo != 65) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (modelo)"; }
    else if (Serie < 0 || Serie > 999) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (serie)"; }
    else if (NumeroInicial < 1 || NumeroFinal > 999999999 || NumeroFinal < NumeroInicial) { cstat = 241; motivo = "Rejeicao: Um numero da faixa ja foi utilizado ou a faixa e invalida"; }
    else if (ljust < 15 || ljust > 255) { cstat = 215; motivo = "Rejeicao: Falha no schema XML (xJust deve ter de 15 a 255 caracteres)"; }
    else if (existe(salvo)) { cstat = 563; motivo = "Rejeicao: Ja existe pedido de Inutilizacao com a mesma faixa de inutilizacao"; }

    if (cstat == 102) {
        char ano[8];
        agora(ano, sizeof ano, "%y");
        /* Protocol: 1, the UF, the year, the first number and the serie's last digit. */
        snprintf(prot, sizeof prot, "1%s%s%09d%d", cuf, ano, NumeroInicial, Serie % 10);
        escapar(just, sizeof just, AJustificativa);
        snprintf(xml, sizeof xml,
            "<ProcInutNFe versao=\"4.00\" xmlns=\"http://www.portalfiscal.inf.br/nfe\"><inutNFe versao=\"4.00\"><infInut Id=\"ID%s\">"
            "<tpAmb>%d</tpAmb><xServ>INUTILIZAR</xServ><cUF>%s</cUF><ano>%02d</ano><CNPJ>%s</CNPJ><mod>%d</mod><serie>%d</serie>"
            "<nNFIni>%d</nNFIni><nNFFin>%d</nNFFin><xJust>%s</xJust></infInut></inutNFe><retInutNFe versao=\"4.00\"><infInut>"
            "<tpAmb>%d</tpAmb><verAplic>ACBrNFe32</verAplic><cStat>102</cStat><xMotivo>%s</xMotivo><cUF>%s</cUF><ano>%02d</ano>"
            "<CNPJ>%s</CNPJ><mod>%d</mod><serie>%d</serie><nNFIni>%d</nNFIni><nNFFin>%d</nNFFin><dhRecbto>%s</dhRecbto><nProt>%s</nProt>"
            "</infInut></retInutNFe></ProcInutNFe>",
            id, tpamb, cuf, Ano, cnpj, Modelo, Serie, NumeroInicial, NumeroFinal, just, tpamb, motivo, cuf, Ano, cnpj, Modelo, Serie,
            NumeroInicial, NumeroFinal, dhreg, prot);
        if (!salvar(salvo, xml)) { cstat = 999; motivo = "Rejeicao: Erro nao catalogado (o retorno nao pode ser gravado)"; prot[0] = 0; }
    }
    snprintf(resposta, sizeof resposta,
        "[Inutilizacao]\ntpAmb=%d\nverAplic=ACBrNFe32\nCStat=%d\nXMotivo=%s\ncUF=%s\nAno=%02d\nCNPJ=%s\nModelo=%d\nSerie=%d\nNNFIni=%d\nNNFFin=%d\n"
        "DhRecbto=%s\nNProt=%s\n",
        tpamb, cstat, motivo, cuf, Ano, cnpj, Modelo, Serie, NumeroInicial, NumeroFinal, cstat == 102 ? dhreg : "", prot);
    if (cstat == 102) {
        size_t l = strlen(resposta);
        snprintf(resposta + l, sizeof resposta - l, "Arquivo=%s\nXML=%s\n", salvo, xml);
    }
    return responder(resposta, sResposta, esTamanho);
}

intptr_t NFE_ImprimirInutilizacao(const char *eArquivoXml) {
    guardar("Nenhuma impressora de DANFE nesta maquina.");
    return -1;
}

intptr_t NFE_ImprimirEvento(const char *eArquivoXmlNFe, const char *eArquivoXmlEvento) {
    guardar("Nenhuma impressora de DANFE nesta maquina.");
    return -1;
}

/* An empty server: no document after the NSU asked for. */
intptr_t NFE_DistribuicaoDFePorUltNSU(int AcUFAutor, const char *eCNPJCPF, const char *eUltNSU, char *sResposta, int *esTamanho) {
    char texto[512];
    snprintf(texto, sizeof texto, "[DistribuicaoDFe]\nCStat=137\nXMotivo=Nenhum documento localizado\nultNSU=%s\nmaxNSU=%s\n", eUltNSU, eUltNSU);
    return responder(texto, sResposta, esTamanho);
}

/* The NF-e documents loaded by NFE_CarregarXML, which NFE_ImprimirPDF prints. */
#define MAXNOTAS 32
static char *notas[MAXNOTAS];
static int nnotas = 0;

intptr_t NFE_LimparLista(void) {
    for (int i = 0; i < nnotas; i++) free(notas[i]);
    nnotas = 0;
    return 0;
}

/* The XML text itself, or the file it names. */
intptr_t NFE_CarregarXML(const char *eArquivoOuXML) {
    const char *p = eArquivoOuXML ? eArquivoOuXML : "";
    char *texto = NULL;
    while (isspace((unsigned char)*p)) p++;
    if (*p == '<') texto = strdup(p);
    else {
        char nome[1024];
        caminho(nome, sizeof nome, p);
        FILE *f = fopen(nome, "rb");
        if (f) {
            fseek(f, 0, SEEK_END);
            long n = ftell(f);
            fseek(f, 0, SEEK_SET);
            texto = calloc(n + 1, 1);
            if (fread(texto, 1, n, f) != (size_t)n) texto[0] = 0;
            fclose(f);
        }
    }
    if (!texto || !strstr(texto, "<nNF>")) {
        free(texto);
        guardar("Arquivo ou XML da NF-e invalido.");
        return -1;
    }
    if (nnotas == MAXNOTAS) { free(texto); guardar("Lista de NF-e cheia."); return -1; }
    notas[nnotas++] = texto;
    guardar("");
    return 0;
}

/* The text of the first of the tags named (alternatives split by '|') between inicio and fim. */
static void tag_xml(const char *inicio, const char *fim, const char *nomes, char *destino, size_t n) {
    char lista[256], abre[80], fecha[80];
    destino[0] = 0;
    snprintf(lista, sizeof lista, "%s", nomes);
    for (char *nome = strtok(lista, "|"); nome; nome = strtok(NULL, "|")) {
        snprintf(abre, sizeof abre, "<%s>", nome);
        snprintf(fecha, sizeof fecha, "</%s>", nome);
        const char *a = strstr(inicio, abre);
        if (!a || (fim && a >= fim)) continue;
        a += strlen(abre);
        const char *b = strstr(a, fecha);
        if (!b || (fim && b > fim)) continue;
        snprintf(destino, n, "%.*s", (int)(b - a), a);
        return;
    }
}

/* The part of xml inside <nome>...</nome>; NULL when missing. */
static const char *bloco(const char *xml, const char *nome, const char **fim) {
    char abre[80], fecha[80];
    snprintf(abre, sizeof abre, "<%s>", nome);
    snprintf(fecha, sizeof fecha, "</%s>", nome);
    const char *a = strstr(xml, abre);
    if (!a) return NULL;
    *fim = strstr(a, fecha);
    return *fim ? a : NULL;
}

/* One line of the page: UTF-8 turned into the PDF font's Latin-1, and ( ) \ escaped. */
static void linha_pdf(char *conteudo, size_t n, const char *texto) {
    size_t l = strlen(conteudo);
    l += snprintf(conteudo + l, n - l, "(");
    for (const unsigned char *p = (const unsigned char *)texto; *p && l + 8 < n; p++) {
        unsigned c = *p;
        if ((c == 0xC2 || c == 0xC3) && p[1]) { c = (c == 0xC3 ? 0x40 : 0) + *++p; }
        else if (c >= 0x80) c = '?';
        if (c == '(' || c == ')' || c == '\\') l += snprintf(conteudo + l, n - l, "\\%c", c);
        else if (c >= 0x80) l += snprintf(conteudo + l, n - l, "\\%03o", c);
        else conteudo[l++] = (char)c, conteudo[l] = 0;
    }
    snprintf(conteudo + l, n - l, ") Tj T*\n");
}

/* The digits of the first of the tags named, the rightmost largura of them, zero-padded, appended to chave. */
static void campo_chave(char *chave, const char *xml, const char *nomes, int largura) {
    char v[512], d[64];
    tag_xml(xml, NULL, nomes, v, sizeof v);
    so_digitos(d, sizeof d, v);
    int l = strlen(d);
    for (int i = l; i < largura; i++) strcat(chave, "0");
    strcat(chave, l > largura ? d + l - largura : d);
}

/* The key the library generates for a document that carries none (one not yet issued): cUF, AAMM of
   dhEmi, the issuer's CNPJ, mod, serie, nNF, tpEmis, cNF and the modulus-11 check digit. */
static void gerar_chave(const char *xml, char *chave) {
    char v[512], d[64];
    int soma = 0, dv;
    chave[0] = 0;
    campo_chave(chave, xml, "cUF", 2);
    tag_xml(xml, NULL, "dhEmi", v, sizeof v);
    so_digitos(d, sizeof d, v);
    strcat(chave, strlen(d) >= 6 ? (d[6] = 0, d + 2) : "0000");
    campo_chave(chave, xml, "CNPJ_emit", 14);
    campo_chave(chave, xml, "mod", 2);
    campo_chave(chave, xml, "serie", 3);
    campo_chave(chave, xml, "nNF", 9);
    campo_chave(chave, xml, "tpEmis", 1);
    campo_chave(chave, xml, "cNF", 8);
    for (int i = 0; i < 43; i++) soma += (chave[42 - i] - '0') * (2 + i % 8);
    dv = 11 - soma % 11;
    sprintf(chave + 43, "%d", dv >= 10 ? 0 : dv);
}

/* Each loaded note's DANFE as a one-page PDF named <access key>-nfe.pdf in the folder of DANFE
   PathPDF, else NFe PathSalvar, else the configuration file's; the last answer is its path. */
intptr_t NFE_ImprimirPDF(void) {
    if (!nnotas) { guardar("Nenhuma NF-e carregada."); return -1; }
    for (int i = 0; i < nnotas; i++) {
        const char *xml = notas[i], *fim = NULL, *b;
        char chave[64], v[512], v2[512], texto[1024], pasta[1024], nome[1200];
        static char conteudo[65536];
        conteudo[0] = 0;
        tag_xml(xml, NULL, "chNFe", chave, sizeof chave);
        if (!chave[0]) {
            const char *id = strstr(xml, "Id=\"NFe");
            if (id) snprintf(chave, sizeof chave, "%.44s", id + 7);
            else if (strstr(xml, "<ide>")) gerar_chave(xml, chave);
        }
        if (!chave[0]) { guardar("XML sem chave de acesso."); return -1; }
        strcat(conteudo, "BT /F1 10 Tf 40 800 Td 14 TL\n");
        linha_pdf(conteudo, sizeof conteudo, "DANFE - Documento Auxiliar da Nota Fiscal Eletronica");
        snprintf(texto, sizeof texto, "Chave de acesso: %s", chave);
        linha_pdf(conteudo, sizeof conteudo, texto);
        tag_xml(xml, NULL, "nNF", v, sizeof v); tag_xml(xml, NULL, "serie", v2, sizeof v2);
        snprintf(texto, sizeof texto, "Numero: %s  Serie: %s", v, v2);
        linha_pdf(conteudo, sizeof conteudo, texto);
        tag_xml(xml, NULL, "dhEmi", v, sizeof v); tag_xml(xml, NULL, "natOp", v2, sizeof v2);
        snprintf(texto, sizeof texto, "Emissao: %s  Natureza da operacao: %s", v, v2);
        linha_pdf(conteudo, sizeof conteudo, texto);
        tag_xml(xml, NULL, "nProt", v, sizeof v);
        snprintf(texto, sizeof texto, "Protocolo de autorizacao: %s", v);
        linha_pdf(conteudo, sizeof conteudo, texto);
        if ((b = bloco(xml, "emit", &fim))) {
            tag_xml(b, fim, "xNome", v, sizeof v); tag_xml(b, fim, "CNPJ_emit|CNPJ|CPF", v2, sizeof v2);
            snprintf(texto, sizeof texto, "Emitente: %s  CNPJ: %s", v, v2);
            linha_pdf(conteudo, sizeof conteudo, texto);
        }
        if ((b = bloco(xml, "dest", &fim))) {
            tag_xml(b, fim, "xNome_dest|xNome", v, sizeof v); tag_xml(b, fim, "CNPJ_dest|CPF_dest|CNPJ|CPF", v2, sizeof v2);
            snprintf(texto, sizeof texto, "Destinatario: %s  CNPJ/CPF: %s", v, v2);
            linha_pdf(conteudo, sizeof conteudo, texto);
        }
        linha_pdf(conteudo, sizeof conteudo, "Produtos: codigo / descricao / quantidade / valor unitario / valor total");
        for (const char *p = xml; (b = bloco(p, "prod", &fim)); p = fim) {
            char c[64], q[64], u[64], t[64];
            tag_xml(b, fim, "cProd", c, sizeof c); tag_xml(b, fim, "xProd", v, sizeof v);
            tag_xml(b, fim, "qCOM|qCom", q, sizeof q); tag_xml(b, fim, "vUnCOM|vUnCom", u, sizeof u); tag_xml(b, fim, "vProd", t, sizeof t);
            snprintf(texto, sizeof texto, "%s / %s / %s / %s / %s", c, v, q, u, t);
            linha_pdf(conteudo, sizeof conteudo, texto);
        }
        tag_xml(xml, NULL, "vNF", v, sizeof v);
        snprintf(texto, sizeof texto, "Valor total da nota: %s", v);
        linha_pdf(conteudo, sizeof conteudo, texto);
        strcat(conteudo, "ET\n");

        const char *p = valor("DANFE", "PathPDF");
        if (!p[0]) p = valor("NFe", "PathSalvar");
        if (p[0]) snprintf(pasta, sizeof pasta, "%s", p);
        else {
            snprintf(pasta, sizeof pasta, "%s", arquivo);
            char *barra = strrchr(pasta, '/');
            if (barra) *barra = 0; else strcpy(pasta, ".");
        }
        size_t l = strlen(pasta);
        while (l > 1 && (pasta[l - 1] == '\\' || pasta[l - 1] == '/')) pasta[--l] = 0;
        snprintf(nome, sizeof nome, "%s\\%s-nfe.pdf", pasta, chave);

        /* A plain PDF: catalog, pages, page, font and the text, with their offsets. */
        static char pdf[70000];
        long off[6];
        int n = sprintf(pdf, "%%PDF-1.4\n");
        off[1] = n; n += sprintf(pdf + n, "1 0 obj << /Type /Catalog /Pages 2 0 R >> endobj\n");
        off[2] = n; n += sprintf(pdf + n, "2 0 obj << /Type /Pages /Kids [3 0 R] /Count 1 >> endobj\n");
        off[3] = n; n += sprintf(pdf + n, "3 0 obj << /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 4 0 R >> >> /Contents 5 0 R >> endobj\n");
        off[4] = n; n += sprintf(pdf + n, "4 0 obj << /Type /Font /Subtype /Type1 /BaseFont /Helvetica /Encoding /WinAnsiEncoding >> endobj\n");
        off[5] = n; n += sprintf(pdf + n, "5 0 obj << /Length %d >> stream\n%sendstream endobj\n", (int)strlen(conteudo), conteudo);
        long xref = n;
        n += sprintf(pdf + n, "xref\n0 6\n0000000000 65535 f \n");
        for (int k = 1; k <= 5; k++) n += sprintf(pdf + n, "%010ld 00000 n \n", off[k]);
        sprintf(pdf + n, "trailer << /Size 6 /Root 1 0 R >>\nstartxref\n%ld\n%%%%EOF\n", xref);
        if (!salvar(nome, pdf)) { guardar("Nao foi possivel gravar o PDF do DANFE."); return -1; }
        guardar(nome);
    }
    return 0;
}
